' Defines strongly typed DataTable classes nested in OPDDataSet: the first is keyed on LedGroupID
' together with NatureID, the second on LedgerID, and the third exposes the same five column names
' as the second. Each table creates its columns and primary-key constraint in InitClass and caches
' the DataColumn objects in fields. InitVars looks those fields up again by name whenever the
' columns are rebuilt, as after Clone or deserialization. New rows come from NewRow, which goes
' through NewRowFromBuilder so they are the typed row class. They are filled through ItemArray in
' column order and then attached with Rows.Add, where the constraints are checked. Row change and
' delete notifications run through the base DataTable handler first and are then raised again as
' typed events.
Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BalsheetLiabilityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handler runs, while the row's current values
        ''' can still be read. BalsheetLiabilityRowDeleted follows from OnRowDeleted once the row is
        ''' marked deleted, and reading its current values then throws.
        ''' </summary>
        Public Event BalsheetLiabilityRowDeleting As BalsheetLiabilityRowChangeEventHandler
        
        Public Event BalsheetLiabilityRowDeleted As BalsheetLiabilityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBalsheetLiabilityRow(ByVal row As BalsheetLiabilityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBalsheetLiabilityRow(ByVal LedGroupID As Integer, ByVal GroupName As String, ByVal Credit As Decimal, ByVal Debit As Decimal, ByVal NatureID As Integer, ByVal GroupLevel As Integer) As BalsheetLiabilityRow
            ' NewRow goes through NewRowFromBuilder, so this cast to BalsheetLiabilityRow holds.
            Dim rowBalsheetLiabilityRow As BalsheetLiabilityRow = CType(Me.NewRow,BalsheetLiabilityRow)
            ' The array order must match the column order set in InitClass: LedGroupID, GroupName,
            ' Credit, Debit, NatureID, GroupLevel. For example, AddBalsheetLiabilityRow(10,
            ' "Loans", 0D, 500D, 2, 1) stores LedGroupID 10, Credit 0, Debit 500, NatureID 2 and
            ' GroupLevel 1.
            Dim columnValuesArray() As Object = New Object() {LedGroupID, GroupName, Credit, Debit, NatureID, GroupLevel}
            ' The values are written while the row is still detached. Once Rows.Add attaches it,
            ' Credit and Debit are read-only and later assignments to them throw, so this overload
            ' is where they get their values.
            rowBalsheetLiabilityRow.ItemArray = columnValuesArray
            ' Constraints are checked here. A duplicate LedGroupID and NatureID pair throws
            ' ConstraintException and no row is added.
            Me.Rows.Add(rowBalsheetLiabilityRow)
            Return rowBalsheetLiabilityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLedGroupIDNatureID(ByVal LedGroupID As Integer, ByVal NatureID As Integer) As BalsheetLiabilityRow
            ' Find depends on the primary key set by the constraint in InitClass. The key values
            ' must be given in the key's column order, LedGroupID then NatureID. It returns
            ' Nothing when no row matches: looking up (10, 3) misses a row stored as (10, 2).
            Return CType(Me.Rows.Find(New Object() {LedGroupID, NatureID}),BalsheetLiabilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Hands out the Rows enumerator, so For Each sees every row, including rows marked
            ' deleted, as Object items that the caller must cast.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy from CreateInstance and gives it its own new column
            ' objects. InitVars then rebinds the cached fields to those columns. Without it, the
            ' clone's typed column fields would refer to columns that are not in the clone.
            Dim cln As BalsheetLiabilityDataTable = CType(MyBase.Clone,BalsheetLiabilityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class produce this typed class, rather than a plain DataTable, when it
            ' copies the table.
            Return New BalsheetLiabilityDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each column is found by name, and a name absent from Columns leaves its field
            ' Nothing, so these names must match the ones created in InitClass.
            Me.columnLedGroupID = MyBase.Columns("LedGroupID")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnNatureID = MyBase.Columns("NatureID")
            Me.columnGroupLevel = MyBase.Columns("GroupLevel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order that AddBalsheetLiabilityRow's value array relies on.
            ' Reordering them would put values into the wrong columns.
            Me.columnLedGroupID = New Global.System.Data.DataColumn("LedGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedGroupID)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnNatureID = New Global.System.Data.DataColumn("NatureID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureID)
            Me.columnGroupLevel = New Global.System.Data.DataColumn("GroupLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupLevel)
            ' The last argument, true, makes this constraint the table's primary key.
            ' FindByLedGroupIDNatureID needs that key, and a primary key also rejects nulls in
            ' both of its columns.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedGroupID, Me.columnNatureID}, true))
            Me.columnLedGroupID.AllowDBNull = false
            ' Assigning a GroupName longer than 50 characters throws; the value is not truncated.
            Me.columnGroupName.MaxLength = 50
            Me.columnCredit.ReadOnly = true
            Me.columnDebit.ReadOnly = true
            ' Only LedGroupID and NatureID reject DBNull; GroupName, Credit, Debit and GroupLevel
            ' accept it.
            Me.columnNatureID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBalsheetLiabilityRow() As BalsheetLiabilityRow
            ' Returns a detached typed row that has the table's columns but is not in Rows until
            ' it is passed to AddBalsheetLiabilityRow.
            Return CType(Me.NewRow,BalsheetLiabilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every row it creates, which is why the CType casts on
            ' NewRow and on Rows items succeed.
            Return New BalsheetLiabilityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which element type to use when it builds row arrays, for
            ' example for Select results.
            Return GetType(BalsheetLiabilityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event. e.Action tells whether the row was added, changed, committed or rolled
            ' back.
            MyBase.OnRowChanged(e)
            RaiseEvent BalsheetLiabilityRowChanged(Me, New BalsheetLiabilityRowChangeEvent(CType(e.Row,BalsheetLiabilityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the notification raised before a change: the base RowChanging handler
            ' first, then the typed event with the row cast to BalsheetLiabilityRow.
            MyBase.OnRowChanging(e)
            RaiseEvent BalsheetLiabilityRowChanging(Me, New BalsheetLiabilityRowChangeEvent(CType(e.Row,BalsheetLiabilityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BalsheetLiabilityRowDeleted(Me, New BalsheetLiabilityRowChangeEvent(CType(e.Row,BalsheetLiabilityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BalsheetLiabilityRowDeleting(Me, New BalsheetLiabilityRowChangeEvent(CType(e.Row,BalsheetLiabilityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBalsheetLiabilityRow(ByVal row As BalsheetLiabilityRow)
            ' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table at
            ' once, and no deleted version stays behind for a later update to act on. It still
            ' raises the deleting and deleted events.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table. The type is a sequence of any content
            ' from the XML Schema namespace, zero or more times, followed by a diffgram element.
            ' It carries two fixed attributes: the dataset namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' Each call creates a new OPDDataSet only to obtain its schema and namespace, and adds
            ' that full dataset schema to xs alongside the returned type.
            Dim ds As OPDDataSet = New OPDDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is written as unbounded in the schema.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' Fixed to the class name so a schema reader can map the element back to this table
            ' type.
            attribute2.FixedValue = "BalsheetLiabilityDataTable"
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
    Public Class BanBookBankAccsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These five fields are set by InitClass when the table is built and reset by InitVars
        ''' after Clone or deserialization. Each column property returns its field as it is, with no
        ''' lookup.
        ''' </summary>
        Private columnLedgerID As Global.System.Data.DataColumn
        
        Private columnLedgerName As Global.System.Data.DataColumn
        
        Private columnLedGroupID As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table BanBookBankAccs and wraps InitClass in BeginInit and EndInit, so column
        ''' and constraint setup happens as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BanBookBankAccs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source's
        ''' DataSet. Matching values stay unset here and are inherited from whichever DataSet this
        ''' table joins. table.DataSet must not be Nothing, because every comparison reads it.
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
        ''' Deserialization path: the base restores columns and rows from info, then InitVars binds
        ''' the column fields by name to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value is Rows.Count,
        ''' which includes rows marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access into Rows; valid indexes run from 0 to Count - 1, and any other index
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BanBookBankAccsRow
            Get
                Return CType(Me.Rows(index),BanBookBankAccsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event below is raised by its On... override only after the matching base
        ''' DataTable handler has run.
        ''' </summary>
        Public Event BanBookBankAccsRowChanging As BanBookBankAccsRowChangeEventHandler
        
        Public Event BanBookBankAccsRowChanged As BanBookBankAccsRowChangeEventHandler
        
        Public Event BanBookBankAccsRowDeleting As BanBookBankAccsRowChangeEventHandler
        
        Public Event BanBookBankAccsRowDeleted As BanBookBankAccsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBanBookBankAccsRow(ByVal row As BanBookBankAccsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go in the order LedgerID, LedgerName, LedGroupID, Expr1, Expr2. For example, (7,
        ''' "Main", 3, 100D, 40D) stores Expr1 100 and Expr2 40 while the row is detached. This
        ''' matters because Expr1 and Expr2 are read-only once the row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBanBookBankAccsRow(ByVal LedgerID As Integer, ByVal LedgerName As String, ByVal LedGroupID As Integer, ByVal Expr1 As Decimal, ByVal Expr2 As Decimal) As BanBookBankAccsRow
            Dim rowBanBookBankAccsRow As BanBookBankAccsRow = CType(Me.NewRow,BanBookBankAccsRow)
            Dim columnValuesArray() As Object = New Object() {LedgerID, LedgerName, LedGroupID, Expr1, Expr2}
            rowBanBookBankAccsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBanBookBankAccsRow)
            Return rowBanBookBankAccsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLedgerID(ByVal LedgerID As Integer) As BanBookBankAccsRow
            ' Uses a one-element key array for the single-column primary key, and returns Nothing
            ' when no row has that LedgerID.
            Return CType(Me.Rows.Find(New Object() {LedgerID}),BanBookBankAccsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in the other table, the clone receives new column objects, so InitVars must
            ' rebind the cached fields to them.
            Dim cln As BanBookBankAccsDataTable = CType(MyBase.Clone,BanBookBankAccsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BanBookBankAccsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLedgerID = MyBase.Columns("LedgerID")
            Me.columnLedgerName = MyBase.Columns("LedgerName")
            Me.columnLedGroupID = MyBase.Columns("LedGroupID")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLedgerID = New Global.System.Data.DataColumn("LedgerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerID)
            Me.columnLedgerName = New Global.System.Data.DataColumn("LedgerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerName)
            Me.columnLedGroupID = New Global.System.Data.DataColumn("LedGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedGroupID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            ' Makes LedgerID alone the primary key. Two rows with the same LedgerID throw
            ' ConstraintException on Rows.Add even if their LedGroupID differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedgerID}, true))
            Me.columnLedgerID.AllowDBNull = false
            Me.columnLedgerID.Unique = true
            ' Assigning a LedgerName longer than 50 characters throws.
            Me.columnLedgerName.MaxLength = 50
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBanBookBankAccsRow() As BanBookBankAccsRow
            Return CType(Me.NewRow,BanBookBankAccsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BanBookBankAccsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BanBookBankAccsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handler first, then the typed event with the row cast to BanBookBankAccsRow;
            ' the other three overrides follow the same order.
            MyBase.OnRowChanged(e)
            RaiseEvent BanBookBankAccsRowChanged(Me, New BanBookBankAccsRowChangeEvent(CType(e.Row,BanBookBankAccsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BanBookBankAccsRowChanging(Me, New BanBookBankAccsRowChangeEvent(CType(e.Row,BanBookBankAccsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BanBookBankAccsRowDeleted(Me, New BanBookBankAccsRowChangeEvent(CType(e.Row,BanBookBankAccsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BanBookBankAccsRowDeleting(Me, New BanBookBankAccsRowChangeEvent(CType(e.Row,BanBookBankAccsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBanBookBankAccsRow(ByVal row As BanBookBankAccsRow)
            ' Removes the row outright, like Delete followed by AcceptChanges, so no deleted row
            ' remains for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Same schema shape as the first table's, with tableTypeName fixed to
            ' BanBookBankAccsDataTable.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As OPDDataSet = New OPDDataSet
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
            attribute2.FixedValue = "BanBookBankAccsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BbookCashinHandledgersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Same setup as BanBookBankAccsDataTable's public constructor: the table name is
        ''' BbookCashinHandledgers, and InitClass runs inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BbookCashinHandledgers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, taking CaseSensitive, Locale and Namespace only where
        ''' they differ from the source's DataSet. table.DataSet must not be Nothing.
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
        ''' The base restores the schema and rows from info. InitVars then points the column fields
        ''' at the restored columns, so the properties below stop returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field directly, so the value is Nothing until InitClass or InitVars
        ''' has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids; counts every entry in Rows, including rows marked
        ''' deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access into Rows, with the item cast to BbookCashinHandledgersRow; an index
        ''' outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BbookCashinHandledgersRow
            Get
                Return CType(Me.Rows(index),BbookCashinHandledgersRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared for subscribers that want row-changing notifications with the row typed as
        ''' BbookCashinHandledgersRow.
        ''' </summary>
        Public Event BbookCashinHandledgersRowChanging As BbookCashinHandledgersRowChangeEventHandler
        
    End Class
    
End Class
