' Holds typed in-memory tables inside one DataSet subclass. The ledger history and trial balance
' tables share one six-column layout keyed by a unique ID, and the ledger vouchers table exposes
' eight columns through accessor properties. Rows are created through NewRowFromBuilder, so every
' row a table makes is its typed row class and the casts throughout stay valid. Column objects are
' kept in fields and re-bound by name through InitVars whenever the columns were built elsewhere,
' as after Clone or deserialization. Base row events are raised again as typed events, and
' GetTypedTableSchema describes a single table for XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class VeldaBexViewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedHistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Appends a row the caller has already filled. The row must come from NewLedHistoryRow on
        ''' this same table and must not already be attached, or Rows.Add throws. The unique ID
        ''' constraint is checked at this point, so a duplicate ID raises a ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLedHistoryRow(ByVal row As LedHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, and returns it so the caller can keep
        ''' working with it. For example, AddLedHistoryRow(7, "Cash", 0, 500D, 0D, "X") yields a row
        ''' whose ID is 7, Debit 500 and Credit 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLedHistoryRow(ByVal ID As Integer, ByVal Particular As String, ByVal Parent As Integer, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal Nature As String) As LedHistoryRow
            ' NewRow goes through NewRowFromBuilder below, so the object really is a LedHistoryRow
            ' and this cast holds.
            Dim rowLedHistoryRow As LedHistoryRow = CType(Me.NewRow,LedHistoryRow)
            ' The array order must match the order in which InitClass added the columns. Debit and
            ' Credit are both Decimal, so swapping them here would swap the amounts without any
            ' error.
            Dim columnValuesArray() As Object = New Object() {ID, Particular, Parent, Debit, Credit, Nature}
            ' Assigning ItemArray checks each value against its column, so a Particular or Nature
            ' longer than 50 characters throws here, before the row reaches the table.
            rowLedHistoryRow.ItemArray = columnValuesArray
            ' A second row with an ID already present throws here, and it is not added.
            Me.Rows.Add(rowLedHistoryRow)
            Return rowLedHistoryRow
        End Function
        
        ''' <summary>
        ''' Looks a row up through the table's primary key, which the UniqueConstraint in InitClass
        ''' sets on ID. It returns Nothing rather than throwing when no row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As LedHistoryRow
            Return CType(Me.Rows.Find(New Object() {ID}),LedHistoryRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows collection, so it visits the same rows in the same order
        ''' as Rows does, typed as Object. Changing Rows during the loop invalidates the enumerator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, but not the rows, into a fresh instance made by
        ''' CreateInstance. InitVars then points the cached column fields at the clone's own columns
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LedHistoryDataTable = CType(MyBase.Clone,LedHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations that need a new table of this kind, such as Clone, call this. Returning
        ''' the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LedHistoryDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each cached column field by name from the current Columns collection. A name
        ''' that matches no column leaves its field as Nothing, so a column renamed in InitClass
        ''' must be renamed here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnParticular = MyBase.Columns("Particular")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnNature = MyBase.Columns("Nature")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in the order the value array in AddLedHistoryRow relies on, then
        ''' sets the key and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnParticular = New Global.System.Data.DataColumn("Particular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticular)
            Me.columnParent = New Global.System.Data.DataColumn("Parent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnNature = New Global.System.Data.DataColumn("Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNature)
            ' The final True makes this constraint the table's primary key, which FindByID and
            ' Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' ID may never be DBNull, so a row with no ID cannot be added.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Particular and Nature accept at most 50 characters, and a longer string is rejected
            ' when it is assigned to a row.
            Me.columnParticular.MaxLength = 50
            Me.columnNature.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It must be filled and passed to
        ''' AddLedHistoryRow, and until then it is not in Rows and is not checked against the ID
        ''' constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLedHistoryRow() As LedHistoryRow
            Return CType(Me.NewRow,LedHistoryRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it creates a row, which is why every row in this
        ''' table is a LedHistoryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LedHistoryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates arrays of rows, such as the
        ''' result of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LedHistoryRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so handlers of the plain RowChanged event see the change
        ''' before handlers of the typed event. The typed event is raised only when its backing
        ''' field shows at least one handler attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LedHistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent LedHistoryRowChanged(Me, New LedHistoryRowChangeEvent(CType(e.Row,LedHistoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing phase. An exception thrown by a typed handler propagates
        ''' to the code that is making the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LedHistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent LedHistoryRowChanging(Me, New LedHistoryRowChangeEvent(CType(e.Row,LedHistoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete, following the base handling, and skipped when nobody
        ''' subscribes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LedHistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent LedHistoryRowDeleted(Me, New LedHistoryRowChangeEvent(CType(e.Row,LedHistoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LedHistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent LedHistoryRowDeleting(Me, New LedHistoryRowChangeEvent(CType(e.Row,LedHistoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, instead of marking it Deleted as
        ''' row.Delete does. No deletion is therefore left pending for a later save. A row that is
        ''' not in this table makes the call throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLedHistoryRow(ByVal row As LedHistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table for XML serialization, as named by the XmlSchemaProviderAttribute.
        ''' It registers the whole data set's schema in xs and returns a type whose content is any
        ''' number of XML Schema elements followed by one DiffGram element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new data set is built on each call only to read its schema and its Namespace.
            Dim ds As VeldaBexViewDataSet = New VeldaBexViewDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue means the element may repeat without limit.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching schema is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The DiffGram element must appear exactly once: MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attribute values pin the serialized table to this data set's namespace and
            ' to the type name given below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LedHistoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TrialBalanceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to the six columns, set by InitClass on construction and by InitVars
        ''' after deserialization or Clone. The column properties below return them directly.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnParticular As Global.System.Data.DataColumn
        
        Private columnParent As Global.System.Data.DataColumn
        
        Private columnDebit As Global.System.Data.DataColumn
        
        Private columnCredit As Global.System.Data.DataColumn
        
        Private columnNature As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table TrialBalance and builds its schema between BeginInit and EndInit, which
        ''' defers constraint setup until all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TrialBalance"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies another table's table-level settings without its columns or rows. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from the source's data set, so
        ''' settings inherited from a data set stay inherited. The source table must belong to a
        ''' data set, since each comparison reads its DataSet property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings. For example, en-US against en-US
            ' counts as equal, and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, so only the cached
        ''' column fields need rebinding by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Hands out the cached DataColumn, so callers can build expressions or bindings without
        ''' repeating the column name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParticularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNature
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted until their changes are accepted, and is hidden from
        ''' designer property browsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(0) returns the first row already typed. An index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TrialBalanceRow
            Get
                Return CType(Me.Rows(index),TrialBalanceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. VB keeps each handler list in a hidden field
        ''' named after the event with Event appended, which the On overrides test before raising.
        ''' </summary>
        Public Event TrialBalanceRowChanging As TrialBalanceRowChangeEventHandler
        
        Public Event TrialBalanceRowChanged As TrialBalanceRowChangeEventHandler
        
        Public Event TrialBalanceRowDeleting As TrialBalanceRowChangeEventHandler
        
        Public Event TrialBalanceRowDeleted As TrialBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' Same contract as AddLedHistoryRow: the row must come from NewTrialBalanceRow on this
        ''' table, and its ID is checked when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTrialBalanceRow(ByVal row As TrialBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in column order ID, Particular, Parent, Debit, Credit, Nature. For example,
        ''' AddTrialBalanceRow(3, "Rent", 1, 0D, 1200D, "X") adds a row with Debit 0 and Credit
        ''' 1200. Parent, Debit and Credit are non-nullable parameters here, so this overload cannot
        ''' leave them as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTrialBalanceRow(ByVal ID As Integer, ByVal Particular As String, ByVal Parent As Integer, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal Nature As String) As TrialBalanceRow
            Dim rowTrialBalanceRow As TrialBalanceRow = CType(Me.NewRow,TrialBalanceRow)
            Dim columnValuesArray() As Object = New Object() {ID, Particular, Parent, Debit, Credit, Nature}
            rowTrialBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTrialBalanceRow)
            Return rowTrialBalanceRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key on ID and returns Nothing when the ID is
        ''' absent. Rows.Find needs the primary key that InitClass sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TrialBalanceRow
            Return CType(Me.Rows.Find(New Object() {ID}),TrialBalanceRow)
        End Function
        
        ''' <summary>
        ''' Delegates to Rows, so For Each over the table yields rows in Rows order, including rows
        ''' marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone has this table's schema but no rows. InitVars is needed afterwards so that the
        ''' column fields refer to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TrialBalanceDataTable = CType(MyBase.Clone,TrialBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create a TrialBalanceDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TrialBalanceDataTable
        End Function
        
        ''' <summary>
        ''' A name that matches no column leaves its field as Nothing, and the matching column
        ''' property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnParticular = MyBase.Columns("Particular")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnNature = MyBase.Columns("Nature")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in the order the value array in AddTrialBalanceRow assumes. ID becomes
        ''' the primary key, non-null and unique, and Particular and Nature are limited to 50
        ''' characters. Parent, Debit and Credit keep the default of allowing DBNull, so rows filled
        ''' after NewTrialBalanceRow may leave them empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnParticular = New Global.System.Data.DataColumn("Particular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticular)
            Me.columnParent = New Global.System.Data.DataColumn("Parent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnNature = New Global.System.Data.DataColumn("Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNature)
            ' Passing True makes Constraint1 the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnParticular.MaxLength = 50
            Me.columnNature.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row, to be filled before it is passed to AddTrialBalanceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTrialBalanceRow() As TrialBalanceRow
            Return CType(Me.NewRow,TrialBalanceRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table creates passes through here, which guarantees that the
        ''' TrialBalanceRow casts in this class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrialBalanceRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets arrays of rows be created as TrialBalanceRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrialBalanceRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. The typed event, carrying the same row and action, is raised
        ''' only if something has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrialBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent TrialBalanceRowChanged(Me, New TrialBalanceRowChangeEvent(CType(e.Row,TrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, and an exception from a handler propagates to the
        ''' code making the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrialBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent TrialBalanceRowChanging(Me, New TrialBalanceRowChangeEvent(CType(e.Row,TrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete and only when the typed event has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrialBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrialBalanceRowDeleted(Me, New TrialBalanceRowChangeEvent(CType(e.Row,TrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, while its values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrialBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrialBalanceRowDeleting(Me, New TrialBalanceRowChangeEvent(CType(e.Row,TrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table at once instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTrialBalanceRow(ByVal row As TrialBalanceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the ledger history table. Only the fixed tableTypeName differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As VeldaBexViewDataSet = New VeldaBexViewDataSet
            ' Adds the whole data set's schema to xs so that the returned type can refer to it.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TrialBalanceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LedgerVouchersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table LedgerVouchers and builds its columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LedgerVouchers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Uses the same settings copy as the trial balance table: only values that differ from the
        ''' source's data set are carried over, and the source must belong to a data set.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars
        ''' re-binds the cached fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each accessor returns the column field set by InitClass or InitVars, not a fresh lookup
        ''' by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VouTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVouType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted until changes are accepted, and
        ''' is hidden from designer property browsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
