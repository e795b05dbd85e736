'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed references to tables held in MyBase.Tables. InitVars rebinds them, and they become
    ''' Nothing when a table is removed or is missing from a loaded schema.
    ''' </summary>
    Private tableUsers As UsersDataTable
    
    ''' <summary>
    ''' The UserForms table stands alone in this schema. Neither relation uses any of its columns,
    ''' so it can be removed, or be missing from a loaded schema, without affecting the two relation
    ''' fields.
    ''' </summary>
    Private tableUserForms As UserFormsDataTable
    
    ''' <summary>
    ''' Child side of FK_UserPermissions_Users. InitClass reads this field's UserIDColumn while
    ''' building that relation, so the field must already point at the added table by then.
    ''' </summary>
    Private tableUserPermissions As UserPermissionsDataTable
    
    ''' <summary>
    ''' Child side of FK_LoginHistory_Users, bound the same way. Its UserIDColumn becomes the
    ''' relation's child column in InitClass.
    ''' </summary>
    Private tableLoginHistory As LoginHistoryDataTable
    
    ''' <summary>
    ''' Like UserForms, this table belongs to no relation. Its rows carry a user name instead of a
    ''' UserID, so nothing in the schema ties them to Users.
    ''' </summary>
    Private tableLHview As LHviewDataTable
    
    ''' <summary>
    ''' The last table that InitClass creates and adds. It has two columns and no relation, so its
    ''' rows are reached only through its own table members, such as FindByid or the default Item
    ''' indexer.
    ''' </summary>
    Private tableKey As KeyDataTable
    
    ''' <summary>
    ''' Kept for InitVars. The row classes look the relations up by name instead of using these
    ''' fields.
    ''' </summary>
    Private relationFK_UserPermissions_Users As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Links Users.UserID as parent to LoginHistory.UserID as child. InitVars reads it again by the
    ''' name "FK_LoginHistory_Users". After a load that lacks that relation the field is Nothing,
    ''' while the tables may still be present.
    ''' </summary>
    Private relationFK_LoginHistory_Users As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' IncludeSchema by default, so serialized output carries its own schema and the deserializing
    ''' constructor can rebuild the tables from it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a ready, empty instance: six typed tables with their keys, two relations, and the
    ''' SchemaChanged hook. No rows exist until a caller adds or loads them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. Everything in them comes from
        ' InitClass below.
        MyBase.New
        ' BeginInit and EndInit wrap the schema construction so that it completes as a single
        ' initialization step.
        Me.BeginInit
        ' InitClass runs before the handlers are attached, so its six table adds and two relation
        ' adds never reach SchemaChanged.
        Me.InitClass
        ' One handler watches both collections, so removing either a table or a relation refreshes
        ' the typed fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Called when a formatter reads back a serialized DataSet1. Three outcomes are possible: a
    ''' binary payload whose tables are already restored, an XML payload with its schema included
    ''' that is rebuilt table by table through a merge, or an XML payload read straight into this
    ''' instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False stops the base constructor from building the schema itself. The branches below
        ' decide how the tables come back.
        MyBase.New(info, context, false)
        ' In binary form the tables are already in MyBase.Tables when this branch runs, and each
        ' typed table's serialization constructor has bound its own column fields. Only the table
        ' and relation fields of this class still need binding, which is why InitVars gets False.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' This branch wires SchemaChanged itself because the Return below leaves the
            ' constructor before the wiring at its end.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Leaving here skips the schema string and GetSerializationData, which belong to the
            ' XML form only.
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key. It is read before the mode
        ' check because both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' DetermineSchemaSerializationMode reads the mode stored in the payload. The instance's
        ' own field is not consulted, and at this point it still holds its IncludeSchema
        ' initializer value.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The temporary DataSet only parses the schema. Its tables decide which typed tables
            ' get created, and then serve as the source for the merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXmlSchema builds on ds every table, column, key and relation that the string
            ' describes, with no rows.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table absent from the serialized schema is skipped. The matching typed property
            ' then returns Nothing, not an empty table.
            If (Not (ds.Tables("Users")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings, such as name, locale
                ' and capacity, from the parsed table, so the new UsersDataTable has no columns
                ' yet.
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            ' The same test repeats for the other five names. Each string must equal the TableName
            ' the typed class sets, because a mismatch makes the lookup return Nothing and the
            ' table is silently skipped.
            If (Not (ds.Tables("UserForms")) Is Nothing) Then
                MyBase.Tables.Add(New UserFormsDataTable(ds.Tables("UserForms")))
            End If
            If (Not (ds.Tables("UserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New UserPermissionsDataTable(ds.Tables("UserPermissions")))
            End If
            If (Not (ds.Tables("LoginHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LoginHistoryDataTable(ds.Tables("LoginHistory")))
            End If
            ' Tables.Add appends, so the tables appear in Tables in the order of these checks,
            ' with Key last.
            If (Not (ds.Tables("LHview")) Is Nothing) Then
                MyBase.Tables.Add(New LHviewDataTable(ds.Tables("LHview")))
            End If
            If (Not (ds.Tables("Key")) Is Nothing) Then
                MyBase.Tables.Add(New KeyDataTable(ds.Tables("Key")))
            End If
            ' InitClass does not run on this path. Without these copies the instance would keep
            ' the base DataSet defaults for its name, prefix and namespace rather than those of
            ' the serialized instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive govern string comparisons, for example how Find or a unique
            ' constraint treats two values that differ only in letter case.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' These settings are copied before the merge so that incoming rows are compared and
            ' constrained under the same case rules and enforcement as the source.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above are still empty shells with no columns. Their columns
            ' and constraints, and the relations between them, come from the serialized schema
            ' through this merge. With MissingSchemaAction.Add, whatever the stream defines is
            ' added rather than rejected.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after the merge. Before it, the typed column and relation fields
            ' are Nothing because those objects did not exist yet. A column that arrives under a
            ' different name leaves its typed field Nothing.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema string is applied to this instance directly, rather
            ' than through a temporary DataSet and a merge.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only once the schema exists, so the rows land in the typed tables.
        ' Reading the data before the schema would leave no tables to hold it.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached last. Only removals made after loading trigger a rebind.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns whatever InitClass or the last InitVars bound. Browsable(false) hides it in the
    ''' property grid. The Content setting would let a designer write out the table's contents, but
    ''' ShouldSerializeUsers returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UserForms table. No row class offers navigation to or from these rows, so
    ''' callers look them up by UID or by scanning.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserForms() As UserFormsDataTable
        Get
            Return Me.tableUserForms
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the permission table whose rows UsersRow.GetUserPermissionsRows collects for one
    ''' user, matched by UserID through FK_UserPermissions_Users.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserPermissions() As UserPermissionsDataTable
        Get
            Return Me.tableUserPermissions
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the history table whose rows UsersRow.GetLoginHistoryRows collects. For example, a
    ''' user with UserID 2 gets every row whose UserID is 2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoginHistory() As LoginHistoryDataTable
        Get
            Return Me.tableLoginHistory
        End Get
    End Property
    
    ''' <summary>
    ''' Returns LHview. Its UserName values are plain text and are not checked against the Users
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LHview() As LHviewDataTable
        Get
            Return Me.tableLHview
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Key table, whose rows hold only an auto-numbered id and a Pass string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Key() As KeyDataTable
        Get
            Return Me.tableKey
        End Get
    End Property
    
    ''' <summary>
    ''' Keeps the mode in the private field instead of the base storage. InitClass sets it to
    ''' IncludeSchema and Clone copies it. The designer attributes make it visible and persisted,
    ''' unlike the table properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is stored without checks. With ExcludeSchema the serialized form
            ' omits the schema, so the receiving side has to know the schema already.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base member only to attach Hidden for designers. It returns the same collection,
    ''' so adds and removals made through it still raise the CollectionChanged events that
    ''' SchemaChanged watches.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: the base collection with a Hidden designer attribute, watched by
    ''' SchemaChanged for removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override when it has to build the derived type's schema itself
    ''' rather than receive it from a payload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds the same tables and relations as the public constructor, but does not attach the
        ' SchemaChanged handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' DataSet.Clone copies structure, not data, so the result has the same six tables, keys and
    ''' two relations with no rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone yields a new DataSet1 holding copies of the tables. The clone's typed
        ' fields are rebound to those copies before it is returned.
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        ' The parameterless form also rebinds every table's column fields. This matters because
        ' the clone's tables and columns are new objects, not those of this instance.
        cln.InitVars
        ' Carried over explicitly so the clone writes or omits its schema exactly as this instance
        ' does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing the tables into form code. InitClass builds
        ' them on every construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps designers from writing the relations out, for the same reason as
        ' the tables.
        Return false
    End Function
    
    ''' <summary>
    ''' Reached when DataSet1 is read through its XML serialization support.
    ''' DetermineSchemaSerializationMode inspects the incoming XML. With an inline schema the tables
    ''' are rebuilt from it and merged; otherwise the rows are read into the tables this instance
    ''' already has.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations first. Each removal raises
            ' SchemaChanged, so the typed fields pass through Nothing until InitVars runs at the
            ' end.
            Me.Reset
            ' A temporary DataSet lets the incoming XML decide which tables exist before any typed
            ' table is created.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A plain DataSet reads the inline schema and the rows together. The typed tables
            ' below then receive both through the merge.
            ds.ReadXml(reader)
            ' As in the deserializing constructor, a table missing from the incoming XML is
            ' skipped, and its typed property is Nothing afterwards.
            If (Not (ds.Tables("Users")) Is Nothing) Then
                ' As in the deserializing constructor, this table starts with settings only. Its
                ' columns and rows arrive with the merge.
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("UserForms")) Is Nothing) Then
                MyBase.Tables.Add(New UserFormsDataTable(ds.Tables("UserForms")))
            End If
            If (Not (ds.Tables("UserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New UserPermissionsDataTable(ds.Tables("UserPermissions")))
            End If
            If (Not (ds.Tables("LoginHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LoginHistoryDataTable(ds.Tables("LoginHistory")))
            End If
            If (Not (ds.Tables("LHview")) Is Nothing) Then
                MyBase.Tables.Add(New LHviewDataTable(ds.Tables("LHview")))
            End If
            If (Not (ds.Tables("Key")) Is Nothing) Then
                MyBase.Tables.Add(New KeyDataTable(ds.Tables("Key")))
            End If
            ' The data set settings follow the incoming XML rather than the values InitClass set
            ' when this instance was built.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copied before the merge for the same reason as in the deserializing constructor:
            ' incoming rows must be checked under the source's case sensitivity and constraint
            ' enforcement.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings in schema and rows together. With preserveChanges False the incoming
            ' values are taken as they are. Since Reset emptied the data set, no existing row is
            ' overwritten.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the typed table, column and relation fields to the objects the merge has just
            ' created.
            Me.InitVars
        Else
            ' With no inline schema, the reader loads into the tables already defined on this
            ' instance. InitVars then rebinds the typed fields to them.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this data set's schema as an XmlSchema object by writing the XSD to memory and
    ''' parsing it back. GetTypedDataSetSchema and every GetTypedTableSchema add its result to the
    ''' caller's schema set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Holds the XSD text between the write and the read. Nothing else uses it.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes the XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream has to be rewound after writing. Reading from the end position would find no
        ' schema to parse.
        stream.Position = 0
        ' With no validation callback, an error while parsing the schema raises an exception
        ' instead of being reported to a handler.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Used after a merge, clone, load or removal, when the table objects may be new and their
    ''' column fields need refreshing as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Reads and assigns only; it never creates tables, columns or relations. The binary load path
    ''' passes False because each table has already bound its columns in its own serialization
    ''' constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table yields Nothing. Any typed table property can therefore be
        ' Nothing after loading a schema that lacks that table.
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        ' False is passed when each table has already bound its own column fields.
        If (initTable = true) Then
            ' The Nothing check is needed because a table can be absent after a partial schema.
            ' InitVars is then simply not called for it.
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        ' Each remaining table follows the same steps: bind the field by name, then refresh its
        ' column fields when initTable is True.
        Me.tableUserForms = CType(MyBase.Tables("UserForms"),UserFormsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserForms) Is Nothing) Then
                Me.tableUserForms.InitVars
            End If
        End If
        Me.tableUserPermissions = CType(MyBase.Tables("UserPermissions"),UserPermissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserPermissions) Is Nothing) Then
                Me.tableUserPermissions.InitVars
            End If
        End If
        Me.tableLoginHistory = CType(MyBase.Tables("LoginHistory"),LoginHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoginHistory) Is Nothing) Then
                Me.tableLoginHistory.InitVars
            End If
        End If
        Me.tableLHview = CType(MyBase.Tables("LHview"),LHviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLHview) Is Nothing) Then
                Me.tableLHview.InitVars
            End If
        End If
        Me.tableKey = CType(MyBase.Tables("Key"),KeyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKey) Is Nothing) Then
                Me.tableKey.InitVars
            End If
        End If
        ' Relations are looked up by name, and a missing relation leaves the field Nothing. These
        ' names must match those given in InitClass and those used by the row classes.
        Me.relationFK_UserPermissions_Users = Me.Relations("FK_UserPermissions_Users")
        Me.relationFK_LoginHistory_Users = Me.Relations("FK_LoginHistory_Users")
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema in code, in this order: data set settings, six tables, then two
    ''' relations. The public constructor and InitializeDerivedDataSet both run it between BeginInit
    ''' and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The namespace set here is also fixed into each table's XML type by GetTypedTableSchema.
        ' Changing it changes the serialized contract.
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        ' With enforcement on, adding a row that repeats a key or leaves a required column empty
        ' throws at once.
        Me.EnforceConstraints = true
        ' Assigned through the overriding property, so the value lands in the private field that
        ' Clone copies and serialization reads.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' All tables must be in the data set before the relations below are created, because a
        ' relation's columns have to belong to tables already present.
        Me.tableUsers = New UsersDataTable()
        ' Each typed table builds its columns and primary key in its own constructor, so it is
        ' complete when it is added here.
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableUserForms = New UserFormsDataTable()
        MyBase.Tables.Add(Me.tableUserForms)
        Me.tableUserPermissions = New UserPermissionsDataTable()
        MyBase.Tables.Add(Me.tableUserPermissions)
        Me.tableLoginHistory = New LoginHistoryDataTable()
        MyBase.Tables.Add(Me.tableLoginHistory)
        Me.tableLHview = New LHviewDataTable()
        MyBase.Tables.Add(Me.tableLHview)
        Me.tableKey = New KeyDataTable()
        ' Tables.Add appends, so Key ends up last in Tables, after LHview.
        MyBase.Tables.Add(Me.tableKey)
        ' The last argument is False, so this relation adds no ForeignKeyConstraint. A
        ' UserPermissions row may hold a UserID that matches no Users row, and removing a user
        ' neither blocks on nor cascades to its permission rows. The relation still serves
        ' GetUserPermissionsRows and UserPermissionsRow.UsersRow.
        Me.relationFK_UserPermissions_Users = New Global.System.Data.DataRelation("FK_UserPermissions_Users", New Global.System.Data.DataColumn() {Me.tableUsers.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableUserPermissions.UserIDColumn}, false)
        ' Adding the relation also registers it in the Users table's ChildRelations and the
        ' UserPermissions table's ParentRelations. The row classes look it up there by name.
        Me.Relations.Add(Me.relationFK_UserPermissions_Users)
        ' As above, False means no foreign key constraint. Login history rows outlive the removal
        ' of their user, and LoginHistoryRow.UsersRow then returns Nothing for them.
        Me.relationFK_LoginHistory_Users = New Global.System.Data.DataRelation("FK_LoginHistory_Users", New Global.System.Data.DataColumn() {Me.tableUsers.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableLoginHistory.UserIDColumn}, false)
        ' Registers FK_LoginHistory_Users in the same two per-table collections, for
        ' UsersRow.GetLoginHistoryRows and LoginHistoryRow.UsersRow.
        Me.Relations.Add(Me.relationFK_LoginHistory_Users)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        ' Matched to the Users property by the ShouldSerialize naming convention. Returning False
        ' keeps a designer from persisting that table. The five methods below apply the same rule
        ' to the other table properties.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserForms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserPermissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLoginHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLHview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKey() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind. A removed table or relation leaves its typed field Nothing rather
        ' than pointing at a detached object. Adding one back does not rebind, so InitVars has to
        ' be called after such an add.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The parameterless InitVars also reads the column fields again. For tables that
            ' stayed, this rebinds the same columns and changes nothing.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by XmlSchemaProviderAttribute on DataSet1, so XML serialization tooling calls it to
    ''' learn how the type appears in XML. It adds the full schema to xs and returns a wrapper type
    ''' that refers into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Each call builds a throwaway DataSet1 only to produce its schema.
        Dim ds As DataSet1 = New DataSet1()
        ' The returned complex type holds one sequence with a single wildcard.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The complete schema goes into the set so that the returned type can refer to it.
        xs.Add(ds.GetSchemaSerializable)
        ' The returned type accepts any element in this data set's namespace. The added schema is
        ' what actually describes the tables.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard accepts elements from the namespace InitClass set, so content in another
        ' namespace does not match this type.
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' One handler type per table lets subscribers receive the typed row without casting.
    ''' </summary>
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four row events of UserFormsDataTable. The argument carries a UserFormsRow
    ''' and the DataRowAction.
    ''' </summary>
    Public Delegate Sub UserFormsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserFormsRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the UserPermissionsDataTable row events, with a UserPermissionsRow in the
    ''' argument.
    ''' </summary>
    Public Delegate Sub UserPermissionsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserPermissionsRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the LoginHistoryDataTable row events, with a LoginHistoryRow in the argument.
    ''' </summary>
    Public Delegate Sub LoginHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As LoginHistoryRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the LHviewDataTable row events, with an LHviewRow in the argument.
    ''' </summary>
    Public Delegate Sub LHviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LHviewRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the KeyDataTable row events, the last of the six.
    ''' </summary>
    Public Delegate Sub KeyRowChangeEventHandler(ByVal sender As Object, ByVal e As KeyRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key column. DataSet1.InitClass takes it as the parent column of both relations,
        ''' so renaming or retyping it changes how permission and history rows find their user.
        ''' </summary>
        Private columnUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required text, but no constraint makes it unique. Two users may have the same UserName,
        ''' and only UserID tells them apart.
        ''' </summary>
        Private columnUserName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A required string of at most 50 characters, stored and returned as given. UsersRow.Pass
        ''' reads and writes it directly.
        ''' </summary>
        Private columnPass As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required Integer. No range or check constraint applies, so any Integer value is
        ''' accepted.
        ''' </summary>
        Private columnStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass and must stay "Users", because DataSet1.InitVars
        ''' and the deserializing paths look the table up by that exact string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used while loading serialized data. It copies table-level settings from an untyped table
        ''' and leaves the columns to the merge that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Keeping the source's name lets DataSet1.InitVars find this table later and lets the
            ' merge match it to the parsed table.
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning data set's, so otherwise
            ' the table keeps inheriting it. The source table must belong to a DataSet, because
            ' table.DataSet is dereferenced without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied every time, unlike the three settings checked above.
            Me.Prefix = table.Prefix
            ' No columns are created here. This table is added to the data set, the schema is
            ' merged in, and only then is InitVars called.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows. InitVars then binds the column
        ''' fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the bound field. They are Nothing until InitClass or InitVars
        ''' has run, and after a load whose schema lacks the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows marked Deleted are counted as well.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                ' The index runs over all rows, deleted ones included. An index out of range
                ' throws.
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handlers. An exception thrown by a subscriber
        ''' propagates to the code that made the change.
        ''' </summary>
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after an add, edit or commit has taken effect, with e.Action telling which one.
        ''' </summary>
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after Delete has marked the row Deleted. Reading its current values at that point
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewUsersRow. Rows.Add throws ArgumentException if the row already
        ''' belongs to a table, and ConstraintException if its UserID repeats one already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from three data values and returns it, so the caller can read the
        ''' UserID the counter assigned. For example, on an empty table two calls return rows with
        ''' UserID 0 and then 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsersRow(ByVal UserName As String, ByVal Pass As String, ByVal Status As Integer) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            ' The array follows the column order UserID, UserName, Pass, Status. Nothing in the
            ' first slot leaves UserID to the auto-increment counter.
            Dim columnValuesArray() As Object = New Object() {Nothing, UserName, Pass, Status}
            ' Assigning ItemArray sets all four columns at once. A value that cannot be converted
            ' to its column's type throws here, before the row is added.
            rowUsersRow.ItemArray = columnValuesArray
            ' Adding throws if UserName or Pass is Nothing or a limit is broken, and the row is
            ' then not in the table.
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUserID(ByVal UserID As Integer) As UsersRow
            ' Returns Nothing when no row has that UserID.
            Return CType(Me.Rows.Find(New Object() {UserID}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates untyped DataRow objects. Rows marked Deleted are included until
            ' AcceptChanges, and their fields cannot be read.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without rows, through CreateInstance, so the copy is a
        ''' UsersDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            ' The base clone copies the columns, so the column fields are rebound to the copies.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table, so copies and clones
            ' come back typed.
            Return New UsersDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A column missing from the current schema leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPass = MyBase.Columns("Pass")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        ''' <summary>
        ''' Defines the four columns with UserID first. The Add methods of UserPermissions and
        ''' LoginHistory read index 0 of a UsersRow, so UserID must stay at that position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column uses element mapping with no expression, so it holds stored values and
            ' is written as a child element in XML.
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            ' The True argument makes UserID the primary key, which FindByUserID relies on. A
            ' second row with the same UserID throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            ' With the default seed 0 and step 1, three rows added to an empty table get UserID 0,
            ' 1 and 2.
            Me.columnUserID.AutoIncrement = true
            Me.columnUserID.AllowDBNull = false
            ' Once a row is in the table its UserID cannot be set, and the UsersRow.UserID setter
            ' then throws ReadOnlyException.
            Me.columnUserID.ReadOnly = true
            Me.columnUserID.Unique = true
            Me.columnUserName.AllowDBNull = false
            ' Assigning a UserName or Pass longer than 50 characters throws ArgumentException. For
            ' example, 50 characters are accepted and 51 are rejected.
            Me.columnUserName.MaxLength = 50
            Me.columnPass.AllowDBNull = false
            Me.columnPass.MaxLength = 50
            ' Status has no default value, so every row must set it before being added.
            Me.columnStatus.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsersRow() As UsersRow
            ' The new row is detached and holds DBNull in every column except UserID. Reading
            ' UserName, Pass or Status before setting them throws InvalidCastException.
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is what makes NewRow return a UsersRow.
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Row arrays built by the base class, such as those from Select or GetChildRows, use
            ' this element type. That is what lets the typed array casts in the row classes
            ' succeed.
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed event. The typed argument object is created
            ' only when someone has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same forwarding for the Changing notification: base handlers first, then
        ''' UsersRowChanging if anyone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted. A later save
            ' through a data adapter therefore sees no deleted row to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A serialized table is described as optional inline schema elements followed by at
            ' least one diffgram element, both validated laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole DataSet1 is built on every call so that its complete schema can be added to
            ' the set.
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make this part optional and unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax validation checks an element only when a schema for it is known, and accepts it
            ' otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one diffgram
            ' element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The namespace and tableTypeName attributes are fixed, so a reader can tell which
            ' data set namespace and typed table class the payload belongs to.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must equal this class's name. Renaming the class without changing this string leaves
            ' the schema naming the old type.
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class UserFormsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Key column of this table, auto-numbered from 0. No relation uses it, so it is unrelated
        ''' to the UserID values in the other tables.
        ''' </summary>
        Private columnUID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required text of at most 50 characters. No constraint makes it unique, so the same Form
        ''' value may appear on several rows.
        ''' </summary>
        Private columnForm As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer flag that accepts DBNull, paired with IsAddDataNull and SetAddDataNull on
        ''' UserFormsRow. The ModifyData and DeleteData fields below work the same way.
        ''' </summary>
        Private columnAddData As Global.System.Data.DataColumn
        
        Private columnModifyData As Global.System.Data.DataColumn
        
        Private columnDeleteData As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the name "UserForms" that DataSet1 uses to find this table, then builds the
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserForms"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifyDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleteDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteData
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserFormsRow
            Get
                Return CType(Me.Rows(index),UserFormsRow)
            End Get
        End Property
        
        Public Event UserFormsRowChanging As UserFormsRowChangeEventHandler
        
        Public Event UserFormsRowChanged As UserFormsRowChangeEventHandler
        
        Public Event UserFormsRowDeleting As UserFormsRowChangeEventHandler
        
        Public Event UserFormsRowDeleted As UserFormsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUserFormsRow(ByVal row As UserFormsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUserFormsRow(ByVal Form As String, ByVal AddData As Integer, ByVal ModifyData As Integer, ByVal DeleteData As Integer) As UserFormsRow
            Dim rowUserFormsRow As UserFormsRow = CType(Me.NewRow,UserFormsRow)
            ' The order is UID, Form, AddData, ModifyData, DeleteData. This overload always fills
            ' all three flags; clear one afterwards with its SetNull method on the returned row.
            Dim columnValuesArray() As Object = New Object() {Nothing, Form, AddData, ModifyData, DeleteData}
            rowUserFormsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUserFormsRow)
            Return rowUserFormsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUID(ByVal UID As Integer) As UserFormsRow
            ' Returns Nothing when no row has that UID.
            Return CType(Me.Rows.Find(New Object() {UID}),UserFormsRow)
        End Function
        
        ''' <summary>
        ''' Yields untyped DataRow objects, so a For Each loop has to cast each item to
        ''' UserFormsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserFormsDataTable = CType(MyBase.Clone,UserFormsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserFormsDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all five column fields by name after a merge, clone or binary load.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUID = MyBase.Columns("UID")
            Me.columnForm = MyBase.Columns("Form")
            Me.columnAddData = MyBase.Columns("AddData")
            Me.columnModifyData = MyBase.Columns("ModifyData")
            Me.columnDeleteData = MyBase.Columns("DeleteData")
        End Sub
        
        ''' <summary>
        ''' Builds the five columns in the order UID, Form, AddData, ModifyData, DeleteData, which
        ''' the value array in AddUserFormsRow follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUID = New Global.System.Data.DataColumn("UID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID)
            Me.columnForm = New Global.System.Data.DataColumn("Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForm)
            Me.columnAddData = New Global.System.Data.DataColumn("AddData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddData)
            Me.columnModifyData = New Global.System.Data.DataColumn("ModifyData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyData)
            Me.columnDeleteData = New Global.System.Data.DataColumn("DeleteData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteData)
            ' UID is the primary key that FindByUID searches, numbered from 0 by the counter.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUID}, true))
            Me.columnUID.AutoIncrement = true
            Me.columnUID.AllowDBNull = false
            Me.columnUID.ReadOnly = true
            Me.columnUID.Unique = true
            ' Only Form is required in this table. AddData, ModifyData and DeleteData accept
            ' DBNull here, unlike the same columns in UserPermissions.
            Me.columnForm.AllowDBNull = false
            Me.columnForm.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The detached row already has a UID from the counter and DBNull elsewhere. Only Form has
        ''' to be set before adding it; the three flags may stay DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUserFormsRow() As UserFormsRow
            Return CType(Me.NewRow,UserFormsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserFormsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserFormsRow)
        End Function
        
        ''' <summary>
        ''' Forwards the change to UserFormsRowChanged subscribers, with the row cast to
        ''' UserFormsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UserFormsRowChangedEvent) Is Nothing) Then
                RaiseEvent UserFormsRowChanged(Me, New UserFormsRowChangeEvent(CType(e.Row,UserFormsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UserFormsRowChangingEvent) Is Nothing) Then
                RaiseEvent UserFormsRowChanging(Me, New UserFormsRowChangeEvent(CType(e.Row,UserFormsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UserFormsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UserFormsRowDeleted(Me, New UserFormsRowChangeEvent(CType(e.Row,UserFormsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UserFormsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UserFormsRowDeleting(Me, New UserFormsRowChangeEvent(CType(e.Row,UserFormsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserFormsRow(ByVal row As UserFormsRow)
            ' Removes the row outright, as in RemoveUsersRow, so no deletion remains pending for
            ' it.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same layout as the schema type of UsersDataTable. Only the fixed tableTypeName value
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            ' Must equal this class's name.
            attribute2.FixedValue = "UserFormsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class UserPermissionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Auto-numbered key of a permission row, starting at 0 and read-only once the row is in
        ''' the table.
        ''' </summary>
        Private columnUPerID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child column of FK_UserPermissions_Users. UserPermissionsRow.UsersRow finds the parent
        ''' by matching this value with Users.UserID, for example 3 with the user whose UserID is 3.
        ''' </summary>
        Private columnUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same name and 50-character limit as UserForms.Form, but no relation joins the two
        ''' tables. A permission row may therefore name a form that is absent from UserForms.
        ''' </summary>
        Private columnForm As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required Integer flag. ModifyData and DeleteData below are also required in this table.
        ''' </summary>
        Private columnAddData As Global.System.Data.DataColumn
        
        Private columnModifyData As Global.System.Data.DataColumn
        
        Private columnDeleteData As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' DataSet1 finds this table by the name "UserPermissions", so the string must stay as
            ' it is.
            Me.TableName = "UserPermissions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property UPerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPerID
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet1.InitClass reads this accessor to build FK_UserPermissions_Users, so the column
        ''' must exist before the relation is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifyDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeleteDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteData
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserPermissionsRow
            Get
                Return CType(Me.Rows(index),UserPermissionsRow)
            End Get
        End Property
        
        Public Event UserPermissionsRowChanging As UserPermissionsRowChangeEventHandler
        
        Public Event UserPermissionsRowChanged As UserPermissionsRowChangeEventHandler
        
        Public Event UserPermissionsRowDeleting As UserPermissionsRowChangeEventHandler
        
        Public Event UserPermissionsRowDeleted As UserPermissionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUserPermissionsRow(ByVal row As UserPermissionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUserPermissionsRow(ByVal parentUsersRowByFK_UserPermissions_Users As UsersRow, ByVal Form As String, ByVal AddData As Integer, ByVal ModifyData As Integer, ByVal DeleteData As Integer) As UserPermissionsRow
            Dim rowUserPermissionsRow As UserPermissionsRow = CType(Me.NewRow,UserPermissionsRow)
            ' parentUsersRowByFK_UserPermissions_Users(0) copies the parent's first column. That
            ' value is the UserID only while UserID stays the first column of Users; reordering
            ' the Users columns would put another value here. Passing Nothing for the parent
            ' throws NullReferenceException before the row reaches the table. The parent need not
            ' belong to this data set, because only its value is copied.
            Dim columnValuesArray() As Object = New Object() {Nothing, parentUsersRowByFK_UserPermissions_Users(0), Form, AddData, ModifyData, DeleteData}
            ' ItemArray assignment checks each value. A Form longer than 50 characters throws
            ' ArgumentException here.
            rowUserPermissionsRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the key and the required columns. If it throws, the row stays
            ' detached and is not returned.
            Me.Rows.Add(rowUserPermissionsRow)
            Return rowUserPermissionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUPerID(ByVal UPerID As Integer) As UserPermissionsRow
            ' Returns Nothing when no row has that UPerID.
            Return CType(Me.Rows.Find(New Object() {UPerID}),UserPermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserPermissionsDataTable = CType(MyBase.Clone,UserPermissionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserPermissionsDataTable()
        End Function
        
        ''' <summary>
        ''' These names must match those in InitClass. Renaming a column in only one of the two
        ''' places leaves its field Nothing after a reload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUPerID = MyBase.Columns("UPerID")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnForm = MyBase.Columns("Form")
            Me.columnAddData = MyBase.Columns("AddData")
            Me.columnModifyData = MyBase.Columns("ModifyData")
            Me.columnDeleteData = MyBase.Columns("DeleteData")
        End Sub
        
        ''' <summary>
        ''' Six columns in the order UPerID, UserID, Form, AddData, ModifyData, DeleteData.
        ''' AddUserPermissionsRow puts the parent's value into slot 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUPerID = New Global.System.Data.DataColumn("UPerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPerID)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnForm = New Global.System.Data.DataColumn("Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForm)
            Me.columnAddData = New Global.System.Data.DataColumn("AddData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddData)
            Me.columnModifyData = New Global.System.Data.DataColumn("ModifyData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyData)
            Me.columnDeleteData = New Global.System.Data.DataColumn("DeleteData", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteData)
            ' UPerID is the key used by FindByUPerID. Nothing stops two rows from having the same
            ' UserID and Form.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUPerID}, true))
            Me.columnUPerID.AutoIncrement = true
            Me.columnUPerID.AllowDBNull = false
            Me.columnUPerID.ReadOnly = true
            Me.columnUPerID.Unique = true
            ' UserID is required but is not checked against Users, because the relation carries no
            ' constraint.
            Me.columnUserID.AllowDBNull = false
            Me.columnForm.AllowDBNull = false
            Me.columnForm.MaxLength = 50
            ' All three flags are required here, so every permission row states each right
            ' explicitly.
            Me.columnAddData.AllowDBNull = false
            Me.columnModifyData.AllowDBNull = false
            Me.columnDeleteData.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The detached row has UPerID from the counter and DBNull elsewhere. UserID, Form and all
        ''' three flags must be set before it is added, since every one of them is required.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUserPermissionsRow() As UserPermissionsRow
            Return CType(Me.NewRow,UserPermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserPermissionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserPermissionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UserPermissionsRowChangedEvent) Is Nothing) Then
                RaiseEvent UserPermissionsRowChanged(Me, New UserPermissionsRowChangeEvent(CType(e.Row,UserPermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UserPermissionsRowChangingEvent) Is Nothing) Then
                RaiseEvent UserPermissionsRowChanging(Me, New UserPermissionsRowChangeEvent(CType(e.Row,UserPermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UserPermissionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UserPermissionsRowDeleted(Me, New UserPermissionsRowChangeEvent(CType(e.Row,UserPermissionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UserPermissionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UserPermissionsRowDeleting(Me, New UserPermissionsRowChangeEvent(CType(e.Row,UserPermissionsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes only this row. This table is never a parent in a relation, so no other rows are
        ''' affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUserPermissionsRow(ByVal row As UserPermissionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            ' Must equal this class's name.
            attribute2.FixedValue = "UserPermissionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LoginHistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Auto-numbered key of a history row. LHview has a column of the same name, but there the
        ''' caller supplies the value.
        ''' </summary>
        Private columnLhistory As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child column of FK_LoginHistory_Users, matched against Users.UserID by
        ''' LoginHistoryRow.UsersRow.
        ''' </summary>
        Private columnUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required DateTime. LoginHistoryRow.LDate reads it with a plain CType.
        ''' </summary>
        Private columnLDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Required DateTime. No check relates it to LDate, so a Louttime earlier than LDate is
        ''' accepted.
        ''' </summary>
        Private columnLouttime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LoginHistory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property LhistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLhistory
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet1.InitClass reads this accessor to use the column as the child column of
        ''' FK_LoginHistory_Users.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LouttimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLouttime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LoginHistoryRow
            Get
                Return CType(Me.Rows(index),LoginHistoryRow)
            End Get
        End Property
        
        Public Event LoginHistoryRowChanging As LoginHistoryRowChangeEventHandler
        
        Public Event LoginHistoryRowChanged As LoginHistoryRowChangeEventHandler
        
        Public Event LoginHistoryRowDeleting As LoginHistoryRowChangeEventHandler
        
        Public Event LoginHistoryRowDeleted As LoginHistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLoginHistoryRow(ByVal row As LoginHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLoginHistoryRow(ByVal parentUsersRowByFK_LoginHistory_Users As UsersRow, ByVal LDate As Date, ByVal Louttime As Date) As LoginHistoryRow
            Dim rowLoginHistoryRow As LoginHistoryRow = CType(Me.NewRow,LoginHistoryRow)
            ' Same rule as in UserPermissions. Index 0 of the parent must be its UserID, and a
            ' Nothing parent throws before anything is added. The two dates fill the remaining
            ' slots in column order.
            Dim columnValuesArray() As Object = New Object() {Nothing, parentUsersRowByFK_LoginHistory_Users(0), LDate, Louttime}
            rowLoginHistoryRow.ItemArray = columnValuesArray
            ' If Rows.Add throws, the table is unchanged and no row is returned.
            Me.Rows.Add(rowLoginHistoryRow)
            Return rowLoginHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLhistory(ByVal Lhistory As Integer) As LoginHistoryRow
            ' Returns Nothing when no row has that Lhistory.
            Return CType(Me.Rows.Find(New Object() {Lhistory}),LoginHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LoginHistoryDataTable = CType(MyBase.Clone,LoginHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LoginHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLhistory = MyBase.Columns("Lhistory")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLDate = MyBase.Columns("LDate")
            Me.columnLouttime = MyBase.Columns("Louttime")
        End Sub
        
        ''' <summary>
        ''' Four columns in the order Lhistory, UserID, LDate, Louttime, which the value array in
        ''' AddLoginHistoryRow follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLhistory = New Global.System.Data.DataColumn("Lhistory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLhistory)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            ' A Date column stores full DateTime values, so the time of day is kept along with the
            ' date.
            Me.columnLDate = New Global.System.Data.DataColumn("LDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLDate)
            Me.columnLouttime = New Global.System.Data.DataColumn("Louttime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLouttime)
            ' Lhistory is the key, numbered from 0 by the counter and read-only once the row is
            ' added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLhistory}, true))
            Me.columnLhistory.AutoIncrement = true
            Me.columnLhistory.AllowDBNull = false
            Me.columnLhistory.ReadOnly = true
            Me.columnLhistory.Unique = true
            Me.columnUserID.AllowDBNull = false
            ' Both times are required. A row cannot be added with the logout time left empty, so
            ' some date must be supplied with it.
            Me.columnLDate.AllowDBNull = false
            Me.columnLouttime.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The detached row has Lhistory from the counter. UserID, LDate and Louttime must all be
        ''' set before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLoginHistoryRow() As LoginHistoryRow
            Return CType(Me.NewRow,LoginHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LoginHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LoginHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LoginHistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent LoginHistoryRowChanged(Me, New LoginHistoryRowChangeEvent(CType(e.Row,LoginHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LoginHistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent LoginHistoryRowChanging(Me, New LoginHistoryRowChangeEvent(CType(e.Row,LoginHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LoginHistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent LoginHistoryRowDeleted(Me, New LoginHistoryRowChangeEvent(CType(e.Row,LoginHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LoginHistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent LoginHistoryRowDeleting(Me, New LoginHistoryRowChangeEvent(CType(e.Row,LoginHistoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes only this history row. The matching Users row is not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLoginHistoryRow(ByVal row As LoginHistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            ' Must equal this class's name.
            attribute2.FixedValue = "LoginHistoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LHviewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Key column supplied by callers. With no counter, each row needs its own value before it
        ''' is added.
        ''' </summary>
        Private columnLhistory As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds a user's name rather than a UserID, up to 50 characters.
        ''' </summary>
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnLDate As Global.System.Data.DataColumn
        
        Private columnLouttime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' DataSet1 finds this table by the name "LHview".
            Me.TableName = "LHview"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property LhistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLhistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LouttimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLouttime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LHviewRow
            Get
                Return CType(Me.Rows(index),LHviewRow)
            End Get
        End Property
        
        Public Event LHviewRowChanging As LHviewRowChangeEventHandler
        
        Public Event LHviewRowChanged As LHviewRowChangeEventHandler
        
        Public Event LHviewRowDeleting As LHviewRowChangeEventHandler
        
        Public Event LHviewRowDeleted As LHviewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLHviewRow(ByVal row As LHviewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLHviewRow(ByVal Lhistory As Integer, ByVal UserName As String, ByVal LDate As Date, ByVal Louttime As Date) As LHviewRow
            Dim rowLHviewRow As LHviewRow = CType(Me.NewRow,LHviewRow)
            ' All four values are taken as given, Lhistory included. Nothing is left to a counter.
            Dim columnValuesArray() As Object = New Object() {Lhistory, UserName, LDate, Louttime}
            rowLHviewRow.ItemArray = columnValuesArray
            ' Passing Nothing as UserName leaves that column at its default, which is DBNull
            ' because no default value is set. The add still succeeds, since UserName is nullable.
            Me.Rows.Add(rowLHviewRow)
            Return rowLHviewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLhistory(ByVal Lhistory As Integer) As LHviewRow
            ' Returns Nothing when no row has that Lhistory.
            Return CType(Me.Rows.Find(New Object() {Lhistory}),LHviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LHviewDataTable = CType(MyBase.Clone,LHviewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LHviewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLhistory = MyBase.Columns("Lhistory")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnLDate = MyBase.Columns("LDate")
            Me.columnLouttime = MyBase.Columns("Louttime")
        End Sub
        
        ''' <summary>
        ''' Four columns in the order Lhistory, UserName, LDate, Louttime, matching the arguments of
        ''' AddLHviewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLhistory = New Global.System.Data.DataColumn("Lhistory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLhistory)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnLDate = New Global.System.Data.DataColumn("LDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLDate)
            Me.columnLouttime = New Global.System.Data.DataColumn("Louttime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLouttime)
            ' Lhistory is the key here, but unlike in LoginHistory it is neither auto-incremented
            ' nor read-only. Callers supply it and may change it, and a repeated value throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLhistory}, true))
            Me.columnLhistory.AllowDBNull = false
            Me.columnLhistory.Unique = true
            ' UserName is the only nullable column in this table. LHviewRow.UserName throws
            ' StrongTypingException on DBNull, so check IsUserNameNull first.
            Me.columnUserName.MaxLength = 50
            Me.columnLDate.AllowDBNull = false
            Me.columnLouttime.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Unlike the other tables, the detached row has DBNull even in its key. Lhistory, LDate
        ''' and Louttime must all be set before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLHviewRow() As LHviewRow
            Return CType(Me.NewRow,LHviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LHviewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LHviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LHviewRowChangedEvent) Is Nothing) Then
                RaiseEvent LHviewRowChanged(Me, New LHviewRowChangeEvent(CType(e.Row,LHviewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LHviewRowChangingEvent) Is Nothing) Then
                RaiseEvent LHviewRowChanging(Me, New LHviewRowChangeEvent(CType(e.Row,LHviewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LHviewRowDeletedEvent) Is Nothing) Then
                RaiseEvent LHviewRowDeleted(Me, New LHviewRowChangeEvent(CType(e.Row,LHviewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LHviewRowDeletingEvent) Is Nothing) Then
                RaiseEvent LHviewRowDeleting(Me, New LHviewRowChangeEvent(CType(e.Row,LHviewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' LHview takes part in no relation, so removing a row affects no other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLHviewRow(ByVal row As LHviewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            ' Must equal this class's name.
            attribute2.FixedValue = "LHviewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class KeyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Auto-numbered key. The lower-case name carries through to idColumn, FindByid and
        ''' KeyRow.id.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same column name as Users.Pass, but the two tables are not related and the schema links
        ''' none of their values.
        ''' </summary>
        Private columnPass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' DataSet1 finds this table by the name "Key".
            Me.TableName = "Key"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KeyRow
            Get
                Return CType(Me.Rows(index),KeyRow)
            End Get
        End Property
        
        Public Event KeyRowChanging As KeyRowChangeEventHandler
        
        Public Event KeyRowChanged As KeyRowChangeEventHandler
        
        Public Event KeyRowDeleting As KeyRowChangeEventHandler
        
        Public Event KeyRowDeleted As KeyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKeyRow(ByVal row As KeyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKeyRow(ByVal Pass As String) As KeyRow
            Dim rowKeyRow As KeyRow = CType(Me.NewRow,KeyRow)
            ' Only Pass is supplied; id comes from the counter.
            Dim columnValuesArray() As Object = New Object() {Nothing, Pass}
            rowKeyRow.ItemArray = columnValuesArray
            ' When Pass is Nothing, the column keeps its DBNull default and Rows.Add throws
            ' NoNullAllowedException, because Pass is required.
            Me.Rows.Add(rowKeyRow)
            Return rowKeyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As KeyRow
            ' Returns Nothing when no row has that id.
            Return CType(Me.Rows.Find(New Object() {id}),KeyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KeyDataTable = CType(MyBase.Clone,KeyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KeyDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnPass = MyBase.Columns("Pass")
        End Sub
        
        ''' <summary>
        ''' Two columns, id first and then Pass, matching the value array in AddKeyRow. For example,
        ''' two AddKeyRow calls on an empty table give rows with id 0 and 1, and FindByid(1) then
        ''' returns the second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            ' id is the key, numbered from 0 by the counter and read-only once the row is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnPass.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Key.Pass has no practical length cap, unlike the
            ' 50-character Users.Pass.
            Me.columnPass.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' The detached row has id from the counter and DBNull in Pass until Pass is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKeyRow() As KeyRow
            Return CType(Me.NewRow,KeyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KeyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KeyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KeyRowChangedEvent) Is Nothing) Then
                RaiseEvent KeyRowChanged(Me, New KeyRowChangeEvent(CType(e.Row,KeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KeyRowChangingEvent) Is Nothing) Then
                RaiseEvent KeyRowChanging(Me, New KeyRowChangeEvent(CType(e.Row,KeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KeyRowDeletedEvent) Is Nothing) Then
                RaiseEvent KeyRowDeleted(Me, New KeyRowChangeEvent(CType(e.Row,KeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KeyRowDeletingEvent) Is Nothing) Then
                RaiseEvent KeyRowDeleting(Me, New KeyRowChangeEvent(CType(e.Row,KeyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKeyRow(ByVal row As KeyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "KeyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        Private tableUsers As UsersDataTable
        
        ''' <summary>
        ''' Called from UsersDataTable.NewRowFromBuilder, so Me.Table is a UsersDataTable and the
        ''' cast below succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached so that each property reaches its column object without a
            ' lookup by name.
            Me.tableUsers = CType(Me.Table,UsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                ' Required columns are read with a plain CType. On a detached row whose value is
                ' still DBNull, this throws InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableUsers.UserIDColumn),Integer)
            End Get
            Set
                ' Throws once the row is in a table, since UserID is read-only.
                Me(Me.tableUsers.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableUsers.UserNameColumn),String)
            End Get
            Set
                Me(Me.tableUsers.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass() As String
            Get
                Return CType(Me(Me.tableUsers.PassColumn),String)
            End Get
            Set
                ' The value must respect the 50-character limit on Pass, or the assignment throws.
                Me(Me.tableUsers.PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Return CType(Me(Me.tableUsers.StatusColumn),Integer)
            End Get
            Set
                Me(Me.tableUsers.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUserPermissionsRows() As UserPermissionsRow()
            ' The relation is found by name on each call. The result is an empty array, not
            ' Nothing, when the user has no permission rows.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_UserPermissions_Users")),UserPermissionsRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLoginHistoryRows() As LoginHistoryRow()
            ' Also looked up by name; an empty array means the user has no history rows.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_LoginHistory_Users")),LoginHistoryRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserFormsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserForms As UserFormsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserForms = CType(Me.Table,UserFormsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UID() As Integer
            Get
                Return CType(Me(Me.tableUserForms.UIDColumn),Integer)
            End Get
            Set
                ' UID is read-only once the row is in the table, so this setter then throws.
                Me(Me.tableUserForms.UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Form() As String
            Get
                Return CType(Me(Me.tableUserForms.FormColumn),String)
            End Get
            Set
                Me(Me.tableUserForms.FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddData() As Integer
            Get
                ' The three flag getters turn DBNull into StrongTypingException. Test
                ' IsAddDataNull, IsModifyDataNull or IsDeleteDataNull first.
                Try 
                    Return CType(Me(Me.tableUserForms.AddDataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddData' in table 'UserForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserForms.AddDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifyData() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUserForms.ModifyDataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifyData' in table 'UserForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserForms.ModifyDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteData() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUserForms.DeleteDataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteData' in table 'UserForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserForms.DeleteDataColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The check the AddData getter needs. It is True on a new row until a value is set, and
        ''' again after SetAddDataNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddDataNull() As Boolean
            Return Me.IsNull(Me.tableUserForms.AddDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddDataNull()
            ' After this the AddData getter throws until a number is set again.
            Me(Me.tableUserForms.AddDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the ModifyData getter in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifyDataNull() As Boolean
            Return Me.IsNull(Me.tableUserForms.ModifyDataColumn)
        End Function
        
        ''' <summary>
        ''' Allowed because ModifyData accepts DBNull in this table. The column of the same name in
        ''' UserPermissions is required and has no such method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifyDataNull()
            Me(Me.tableUserForms.ModifyDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the DeleteData getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeleteDataNull() As Boolean
            Return Me.IsNull(Me.tableUserForms.DeleteDataColumn)
        End Function
        
        ''' <summary>
        ''' Clears DeleteData. The getter then throws StrongTypingException until a number is set
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeleteDataNull()
            Me(Me.tableUserForms.DeleteDataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserPermissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserPermissions As UserPermissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserPermissions = CType(Me.Table,UserPermissionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UPerID() As Integer
            Get
                Return CType(Me(Me.tableUserPermissions.UPerIDColumn),Integer)
            End Get
            Set
                ' UPerID is read-only once the row is in the table, so this setter then throws.
                Me(Me.tableUserPermissions.UPerIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read with a plain CType. UsersRow on this row matches this value against Users.UserID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableUserPermissions.UserIDColumn),Integer)
            End Get
            Set
                ' Any integer is accepted, because no constraint ties this value to an existing
                ' user.
                Me(Me.tableUserPermissions.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Form() As String
            Get
                Return CType(Me(Me.tableUserPermissions.FormColumn),String)
            End Get
            Set
                Me(Me.tableUserPermissions.FormColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required in this table, so the getter has no DBNull wrapper and this row class has no
        ''' IsAddDataNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddData() As Integer
            Get
                Return CType(Me(Me.tableUserPermissions.AddDataColumn),Integer)
            End Get
            Set
                Me(Me.tableUserPermissions.AddDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifyData() As Integer
            Get
                Return CType(Me(Me.tableUserPermissions.ModifyDataColumn),Integer)
            End Get
            Set
                Me(Me.tableUserPermissions.ModifyDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeleteData() As Integer
            Get
                Return CType(Me(Me.tableUserPermissions.DeleteDataColumn),Integer)
            End Get
            Set
                Me(Me.tableUserPermissions.DeleteDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsersRow() As UsersRow
            Get
                ' Returns Nothing when no Users row carries this UserID, which the unconstrained
                ' relation allows.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_UserPermissions_Users")),UsersRow)
            End Get
            Set
                ' Copies the parent's UserID into this row's UserID column.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_UserPermissions_Users"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoginHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoginHistory As LoginHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoginHistory = CType(Me.Table,LoginHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lhistory() As Integer
            Get
                Return CType(Me(Me.tableLoginHistory.LhistoryColumn),Integer)
            End Get
            Set
                ' Lhistory is read-only once the row is in the table, so this setter then throws.
                Me(Me.tableLoginHistory.LhistoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Compared with Users.UserID when UsersRow is read. Nothing checks it on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableLoginHistory.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLoginHistory.UserIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain CType to Date. On a detached row where LDate is still DBNull, this throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDate() As Date
            Get
                Return CType(Me(Me.tableLoginHistory.LDateColumn),Date)
            End Get
            Set
                Me(Me.tableLoginHistory.LDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read the same way as LDate. Neither setter compares the two times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Louttime() As Date
            Get
                Return CType(Me(Me.tableLoginHistory.LouttimeColumn),Date)
            End Get
            Set
                Me(Me.tableLoginHistory.LouttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsersRow() As UsersRow
            Get
                ' Returns Nothing when the user has been removed or never existed, because the
                ' relation enforces nothing.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LoginHistory_Users")),UsersRow)
            End Get
            Set
                ' Copies the parent's UserID into this row's UserID column.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LoginHistory_Users"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LHviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableLHview As LHviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLHview = CType(Me.Table,LHviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lhistory() As Integer
            Get
                Return CType(Me(Me.tableLHview.LhistoryColumn),Integer)
            End Get
            Set
                ' Lhistory is writable here. Setting a value that another row already holds throws
                ' ConstraintException.
                Me(Me.tableLHview.LhistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    ' DBNull is reported as StrongTypingException. The other columns of this row
                    ' are required and are read without this wrapper.
                    Return CType(Me(Me.tableLHview.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'LHview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLHview.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDate() As Date
            Get
                Return CType(Me(Me.tableLHview.LDateColumn),Date)
            End Get
            Set
                Me(Me.tableLHview.LDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Louttime() As Date
            Get
                Return CType(Me(Me.tableLHview.LouttimeColumn),Date)
            End Get
            Set
                Me(Me.tableLHview.LouttimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call before reading UserName. On a detached row it returns True until UserName is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableLHview.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            ' UserName is the only column in this row that accepts DBNull.
            Me(Me.tableLHview.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KeyRow
        Inherits Global.System.Data.DataRow
        
        Private tableKey As KeyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKey = CType(Me.Table,KeyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableKey.idColumn),Integer)
            End Get
            Set
                ' id is read-only once the row is in the table, so this setter then throws.
                Me(Me.tableKey.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read with a plain CType. On a new row it throws InvalidCastException until Pass is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass() As String
            Get
                Return CType(Me(Me.tableKey.PassColumn),String)
            End Get
            Set
                ' Any length is accepted, since the column's MaxLength is Integer.MaxValue.
                Me(Me.tableKey.PassColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and exposed through Row.
        ''' </summary>
        Private eventRow As UsersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' This is the row inside the table, held by reference, so a handler that edits it
            ' edits the table.
            Me.eventRow = row
            ' The action tells handlers whether the row was added, changed, deleted or committed.
            ' A Deleting handler sees the row before its values become unreadable.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsersRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserFormsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair as in UsersRowChangeEvent, for UserForms rows.
        ''' </summary>
        Private eventRow As UserFormsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UserFormsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UserFormsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserPermissionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair, for UserPermissions rows.
        ''' </summary>
        Private eventRow As UserPermissionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UserPermissionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UserPermissionsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoginHistoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair, for LoginHistory rows.
        ''' </summary>
        Private eventRow As LoginHistoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LoginHistoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LoginHistoryRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LHviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair, for LHview rows.
        ''' </summary>
        Private eventRow As LHviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LHviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LHviewRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KeyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pair, for Key rows.
        ''' </summary>
        Private eventRow As KeyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KeyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KeyRow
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
