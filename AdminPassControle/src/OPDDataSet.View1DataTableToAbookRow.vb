' Holds the row-handling and schema members of View1DataTable, all of ViewMRNDataTable, and the
' typed row AbookRow over an Abook table, all nested in OPDDataSet. Each table builds its columns
' once in InitClass and caches them in fields. InitVars re-reads those fields by column name
' whenever the column collection was built some other way, as in cloning or deserialization. Row
' creation goes through NewRow, which the base DataTable routes through NewRowFromBuilder, so
' stored rows are the typed subclass. The Add helpers fill ItemArray in column order and append,
' and base row events are re-raised as typed events once the base handlers have run.
Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a row from positional values and appends it. ItemArray assigns by position, so
        ''' the array must follow InitClass's column order: LedgerID lands in column 0, LedgerName
        ''' in 1, and so on up to Expr5 in 6. A LedgerName over 50 characters or a LedgerID already
        ''' in the table raises an exception before the row is added, so nothing is appended.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddView1Row(ByVal LedgerID As Integer, ByVal LedgerName As String, ByVal Expr1 As Decimal, ByVal Expr2 As Decimal, ByVal Expr3 As Date, ByVal Expr4 As Integer, ByVal Expr5 As Decimal) As View1Row
            ' NewRow calls NewRowFromBuilder, which is why this cast holds. The row stays detached
            ' until Rows.Add.
            Dim rowView1Row As View1Row = CType(Me.NewRow,View1Row)
            Dim columnValuesArray() As Object = New Object() {LedgerID, LedgerName, Expr1, Expr2, Expr3, Expr4, Expr5}
            rowView1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowView1Row)
            Return rowView1Row
        End Function
        
        ''' <summary>
        ''' Searches the primary key that InitClass puts on LedgerID and returns Nothing when no row
        ''' matches. For example, FindByLedgerID(7) yields the row whose LedgerID is 7, or Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLedgerID(ByVal LedgerID As Integer) As View1Row
            Return CType(Me.Rows.Find(New Object() {LedgerID}),View1Row)
        End Function
        
        ''' <summary>
        ''' Walks the underlying row collection in its stored order, with items typed as Object, so
        ''' callers cast each one to View1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema but no rows. The base Clone makes the new table through
        ''' CreateInstance, then InitVars points the copy's column fields at the columns in its own
        ''' collection, so its typed accessors refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As View1DataTable = CType(MyBase.Clone,View1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base operations that need an empty table of the same kind, such as Clone, get a
        ''' View1DataTable here rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New View1DataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing collection. A name missing from the
        ''' collection leaves its field as Nothing, so this must run only after the columns are in
        ''' place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLedgerID = MyBase.Columns("LedgerID")
            Me.columnLedgerName = MyBase.Columns("LedgerName")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnExpr5 = MyBase.Columns("Expr5")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns in the exact order that AddView1Row's value array depends on,
        ''' then adds the key and column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLedgerID = New Global.System.Data.DataColumn("LedgerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerID)
            Me.columnLedgerName = New Global.System.Data.DataColumn("LedgerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerName)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr5)
            ' The True argument makes this constraint the table's primary key, which Rows.Find in
            ' FindByLedgerID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedgerID}, true))
            ' LedgerID may be neither null nor repeated, so each row can be reached by exactly one
            ' key value.
            Me.columnLedgerID.AllowDBNull = false
            Me.columnLedgerID.Unique = true
            ' LedgerName is capped at 50 characters; a longer value is rejected when it is
            ' assigned.
            Me.columnLedgerName.MaxLength = 50
            ' Expr1, Expr2, Expr4 and Expr5 are made read-only, while Expr3 is left writable.
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr2.ReadOnly = true
            Me.columnExpr4.ReadOnly = true
            Me.columnExpr5.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Hands back a detached row with this table's schema. The caller fills it and passes it to
        ''' Rows.Add or an add helper to make it part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewView1Row() As View1Row
            Return CType(Me.NewRow,View1Row)
        End Function
        
        ''' <summary>
        ''' The base table calls this for every row it creates, so every row here is a View1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New View1Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports View1Row to the base table as the row class to use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(View1Row)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so plain RowChanged subscribers hear of the change before
        ''' View1RowChanged subscribers. The typed event carries the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent View1RowChanged(Me, New View1RowChangeEvent(CType(e.Row,View1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Follows the same order for the pre-change notice: base RowChanging first, then
        ''' View1RowChanging with the row cast to View1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent View1RowChanging(Me, New View1RowChangeEvent(CType(e.Row,View1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' When this fires the row is already in the Deleted state, so handlers that read its
        ''' current values get a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent View1RowDeleted(Me, New View1RowChangeEvent(CType(e.Row,View1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the row's state changes, so handlers can still read its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent View1RowDeleting(Me, New View1RowChangeEvent(CType(e.Row,View1Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it deleted, so no
        ''' pending deletion is left for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveView1Row(ByVal row As View1Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It adds the whole OPDDataSet schema to xs,
        ''' then describes the element as any number of XML Schema elements followed by one required
        ''' diffgram element. It also adds fixed attributes holding the dataset namespace and this
        ''' table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The new OPDDataSet serves here only to supply its serializable schema and the
            ' Namespace used as a fixed attribute value below.
            Dim ds As OPDDataSet = New OPDDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Setting Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1 with the default MaxOccurs of 1 requires exactly one diffgram
            ' element after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "View1DataTable"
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
    Partial Public Class ViewMRNDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields are filled by InitClass or InitVars, and the column properties below return
        ''' them.
        ''' </summary>
        Private columnMNR As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnPName As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a table named "ViewMRN" and builds its columns and key in InitClass, which runs
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViewMRN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name, prefix and capacity from another table but creates no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so matching values stay unset and can come from whatever DataSet this table
        ''' joins. The source must belong to a DataSet, because table.DataSet is dereferenced.
        ''' Locales are compared by name, so two "en-US" cultures count as equal.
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
        ''' Used during deserialization: the base constructor restores the columns from info, and
        ''' InitVars then binds the fields. Without InitVars every column property would return
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' After the Friend copy constructor these column properties return Nothing until InitVars
        ''' runs, because that constructor never sets the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, so rows marked Deleted but not yet accepted are counted.
        ''' Browsable(false) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and passed straight to Rows, so table(0) is the first row and an
        ''' index out of range throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViewMRNRow
            Get
                Return CType(Me.Rows(index),ViewMRNRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On… overrides below after the
        ''' base events.
        ''' </summary>
        Public Event ViewMRNRowChanging As ViewMRNRowChangeEventHandler
        
        Public Event ViewMRNRowChanged As ViewMRNRowChangeEventHandler
        
        Public Event ViewMRNRowDeleting As ViewMRNRowChangeEventHandler
        
        Public Event ViewMRNRowDeleted As ViewMRNRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made by NewViewMRNRow; a row that belongs to another table is rejected by
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddViewMRNRow(ByVal row As ViewMRNRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in column order: MNR, date, Time, PName, Remark, Status. For example,
        ''' AddViewMRNRow(12, Today, "10:30", "A", "none", "Open") succeeds only if no row already
        ''' has MNR 12 and Time, PName and Status each fit in 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddViewMRNRow(ByVal MNR As Integer, ByVal _Date As Date, ByVal Time As String, ByVal PName As String, ByVal Remark As String, ByVal Status As String) As ViewMRNRow
            Dim rowViewMRNRow As ViewMRNRow = CType(Me.NewRow,ViewMRNRow)
            Dim columnValuesArray() As Object = New Object() {MNR, _Date, Time, PName, Remark, Status}
            rowViewMRNRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViewMRNRow)
            Return rowViewMRNRow
        End Function
        
        ''' <summary>
        ''' Searches the MNR primary key and returns Nothing when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMNR(ByVal MNR As Integer) As ViewMRNRow
            Return CType(Me.Rows.Find(New Object() {MNR}),ViewMRNRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table. With Option Strict Off, a loop variable typed
        ''' ViewMRNRow converts each Object item implicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Produces an empty copy of the schema, then re-points the copy's cached fields at its own
        ''' columns through InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViewMRNDataTable = CType(MyBase.Clone,ViewMRNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that base copies of this table come back as ViewMRNDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViewMRNDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by the names InitClass gave them. A renamed column in the source schema
        ''' leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMNR = MyBase.Columns("MNR")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnPName = MyBase.Columns("PName")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in the order AddViewMRNRow expects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMNR = New Global.System.Data.DataColumn("MNR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNR)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' Records that the row property for the "Date" column is named _Date, because Date is
            ' a reserved word in Visual Basic; the AddViewMRNRow parameter is named the same way.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Date")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnPName = New Global.System.Data.DataColumn("PName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPName)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            ' Makes MNR the primary key, which FindByMNR's Rows.Find depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMNR}, true))
            Me.columnMNR.AllowDBNull = false
            Me.columnMNR.Unique = true
            ' Date, Time, PName and Status are required; Remark alone may hold DBNull.
            Me.columnDate.AllowDBNull = false
            Me.columnTime.AllowDBNull = false
            Me.columnTime.MaxLength = 50
            Me.columnPName.AllowDBNull = false
            Me.columnPName.MaxLength = 50
            ' This cap equals Integer.MaxValue, so Remark has no practical length limit, unlike
            ' the 50-character Time, PName and Status.
            Me.columnRemark.MaxLength = 2147483647
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached ViewMRNRow; it joins the table only through AddViewMRNRow or
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewViewMRNRow() As ViewMRNRow
            Return CType(Me.NewRow,ViewMRNRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table builds becomes a ViewMRNRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViewMRNRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ViewMRNRow to the base table as its row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViewMRNRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged first, then ViewMRNRowChanged with the cast row and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ViewMRNRowChanged(Me, New ViewMRNRowChangeEvent(CType(e.Row,ViewMRNRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied: base RowChanging first, then the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ViewMRNRowChanging(Me, New ViewMRNRowChangeEvent(CType(e.Row,ViewMRNRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, so its current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ViewMRNRowDeleted(Me, New ViewMRNRowChangeEvent(CType(e.Row,ViewMRNRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row still holds its values while this runs, because deletion has not happened yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ViewMRNRowDeleting(Me, New ViewMRNRowChangeEvent(CType(e.Row,ViewMRNRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection entirely rather than leaving it marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveViewMRNRow(ByVal row As ViewMRNRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Produces the same schema shape as View1DataTable's version. The tableTypeName attribute
        ''' is fixed to "ViewMRNDataTable", and the class's XmlSchemaProvider attribute names this
        ''' method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OPDDataSet = New OPDDataSet()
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
            attribute2.FixedValue = "ViewMRNDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AbookRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once as AbookDataTable, so each property reaches its column
        ''' object without a lookup by name.
        ''' </summary>
        Private tableAbook As AbookDataTable
        
        ''' <summary>
        ''' The base table builds rows through DataRowBuilder; the cast assumes the row's table is
        ''' an AbookDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAbook = CType(Me.Table,AbookDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads through a direct cast with no DBNull handling, so a null value surfaces as an
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbookID() As Integer
            Get
                Return CType(Me(Me.tableAbook.AbookIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAbook.AbookIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like AbookID, this getter casts directly, and a DBNull value throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aname() As String
            Get
                Return CType(Me(Me.tableAbook.AnameColumn),String)
            End Get
            Set
                Me(Me.tableAbook.AnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value cannot be cast to String, so the InvalidCastException is rethrown as a
        ''' StrongTypingException naming column 'BOD', with the original exception kept as its inner
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.BODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOD' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes straight to the column; a value of the wrong type or length is rejected
                ' by the column's own checks.
                Me(Me.tableAbook.BODColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gender and the properties after it follow the same pattern: the getter turns a DBNull
        ''' cast failure into a StrongTypingException naming its column, and the setter writes
        ''' through the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.TitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address shares this DBNull-to-StrongTypingException handling, so callers must expect it
        ''' whenever the stored value is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zip is stored and returned as a String, so leading zeros are kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.ZipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country is the last nullable text property and reads and writes the same way as the
        ''' others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CountryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
