Option Strict Off
Option Explicit On

Partial Public Class VeldaBexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "VeldaBexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VeldaBexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccNature = New AccNatureDataTable()
        MyBase.Tables.Add(Me.tableAccNature)
        Me.tableIDGenerator = New IDGeneratorDataTable()
        MyBase.Tables.Add(Me.tableIDGenerator)
        Me.tableLedgerGroups = New LedgerGroupsDataTable()
        MyBase.Tables.Add(Me.tableLedgerGroups)
        Me.tableLedgers = New LedgersDataTable()
        MyBase.Tables.Add(Me.tableLedgers)
        Me.tableClinicInformtion = New ClinicInformtionDataTable()
        MyBase.Tables.Add(Me.tableClinicInformtion)
        Me.tableOPDDB = New OPDDBDataTable()
        MyBase.Tables.Add(Me.tableOPDDB)
        Me.tablePatientDB = New PatientDBDataTable()
        MyBase.Tables.Add(Me.tablePatientDB)
        Me.tableInvOPDParticular = New InvOPDParticularDataTable()
        MyBase.Tables.Add(Me.tableInvOPDParticular)
        Me.tableOPDbillingview = New OPDbillingviewDataTable()
        MyBase.Tables.Add(Me.tableOPDbillingview)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tableAdmitviewforbilling = New AdmitviewforbillingDataTable()
        MyBase.Tables.Add(Me.tableAdmitviewforbilling)
        Me.tableInvoiceAbillparticular = New InvoiceAbillparticularDataTable(false)
        MyBase.Tables.Add(Me.tableInvoiceAbillparticular)
        Me.tableInvItems = New InvItemsDataTable(false)
        MyBase.Tables.Add(Me.tableInvItems)
        Me.tableInviceDocview = New InviceDocviewDataTable()
        MyBase.Tables.Add(Me.tableInviceDocview)
        Me.tableDocDB = New DocDBDataTable()
        MyBase.Tables.Add(Me.tableDocDB)
        Me.tableEmployeeDB = New EmployeeDBDataTable()
        MyBase.Tables.Add(Me.tableEmployeeDB)
        Me.tableTransactionDetails = New TransactionDetailsDataTable()
        MyBase.Tables.Add(Me.tableTransactionDetails)
        Me.tableTransactions = New TransactionsDataTable()
        MyBase.Tables.Add(Me.tableTransactions)
        Me.relationFK_LedgerGroups_LedgerGroups = New Global.System.Data.DataRelation("FK_LedgerGroups_LedgerGroups", New Global.System.Data.DataColumn() {Me.tableLedgerGroups.LedGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableLedgerGroups.GroupUnderColumn}, false)
        Me.Relations.Add(Me.relationFK_LedgerGroups_LedgerGroups)
        Me.relationFK_LedgerGroups_AccNature = New Global.System.Data.DataRelation("FK_LedgerGroups_AccNature", New Global.System.Data.DataColumn() {Me.tableAccNature.NatureIDColumn}, New Global.System.Data.DataColumn() {Me.tableLedgerGroups.NatureIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LedgerGroups_AccNature)
        Me.relationFK_OPDDB_PatientDB = New Global.System.Data.DataRelation("FK_OPDDB_PatientDB", New Global.System.Data.DataColumn() {Me.tablePatientDB.PatientIDColumn}, New Global.System.Data.DataColumn() {Me.tableOPDDB.PatientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OPDDB_PatientDB)
        Me.relationLedgerGroups_Ledgers = New Global.System.Data.DataRelation("LedgerGroups_Ledgers", New Global.System.Data.DataColumn() {Me.tableLedgerGroups.LedGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tableLedgers.LedGroupIDColumn}, false)
        Me.Relations.Add(Me.relationLedgerGroups_Ledgers)
        Me.relationLedgers_PatientDB = New Global.System.Data.DataRelation("Ledgers_PatientDB", New Global.System.Data.DataColumn() {Me.tableLedgers.LedgerIDColumn}, New Global.System.Data.DataColumn() {Me.tablePatientDB.LedgerIDColumn}, false)
        Me.Relations.Add(Me.relationLedgers_PatientDB)
        Me.relationFK_InvItems_Invoice = New Global.System.Data.DataRelation("FK_InvItems_Invoice", New Global.System.Data.DataColumn() {Me.tableInvoice.InvoiceIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvItems.InvoiceIDColumn}, false)
        Me.Relations.Add(Me.relationFK_InvItems_Invoice)
        Me.relationFK_InvItems_InvoiceAbillparticular = New Global.System.Data.DataRelation("FK_InvItems_InvoiceAbillparticular", New Global.System.Data.DataColumn() {Me.tableInvoiceAbillparticular.ApartIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvItems.ApartIDColumn}, false)
        Me.Relations.Add(Me.relationFK_InvItems_InvoiceAbillparticular)
        Me.relationFK_OPDDB_DocDB = New Global.System.Data.DataRelation("FK_OPDDB_DocDB", New Global.System.Data.DataColumn() {Me.tableDocDB.DoctIDColumn}, New Global.System.Data.DataColumn() {Me.tableOPDDB.DoctIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OPDDB_DocDB)
        Me.relationLedgers_DocDB = New Global.System.Data.DataRelation("Ledgers_DocDB", New Global.System.Data.DataColumn() {Me.tableLedgers.LedgerIDColumn}, New Global.System.Data.DataColumn() {Me.tableDocDB.LedgerIDColumn}, false)
        Me.Relations.Add(Me.relationLedgers_DocDB)
        Me.relationLedgers_EmployeeDB = New Global.System.Data.DataRelation("Ledgers_EmployeeDB", New Global.System.Data.DataColumn() {Me.tableLedgers.LedgerIDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployeeDB.LedgerIDColumn}, false)
        Me.Relations.Add(Me.relationLedgers_EmployeeDB)
        Me.relationFK_Invoice_Transactions1 = New Global.System.Data.DataRelation("FK_Invoice_Transactions1", New Global.System.Data.DataColumn() {Me.tableTransactions.TransIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoice.TransIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Invoice_Transactions1)
        Me.relationFK_TransactionDetails_Transactions = New Global.System.Data.DataRelation("FK_TransactionDetails_Transactions", New Global.System.Data.DataColumn() {Me.tableTransactions.TransIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransactionDetails.TransIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TransactionDetails_Transactions)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccNature() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIDGenerator() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLedgerGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLedgers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClinicInformtion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPDDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePatientDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvOPDParticular() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPDbillingview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdmitviewforbilling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoiceAbillparticular() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInviceDocview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployeeDB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransactionDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTransactions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As VeldaBexDataSet = New VeldaBexDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.InvoiceAbillparticular.TaxAmountColumn.Expression = "((Rate - DiscountAmt)/100)*Tax"
        Me.InvoiceAbillparticular.DiscountAmtColumn.Expression = "(Rate/100)*Discount"
        Me.InvoiceAbillparticular.LineTotalColumn.Expression = "Rate - DiscountAmt + TaxAmount"
        Me.InvItems.TaxAmountColumn.Expression = "((Rate - DiscountAmt)/100)*Tax"
        Me.InvItems.DiscountAmtColumn.Expression = "(Rate/100)*Discount"
        Me.InvItems.LineTotalColumn.Expression = "Rate - DiscountAmt + TaxAmount"
    End Sub
    
    Public Function GenerateID(ByVal TblName As String, ByVal IDColumn As String) As Integer
        Try
            GenerateID = Tables("" & TblName & "").Compute("MAX(" & IDColumn & ")", Nothing) + 1
        Catch E As Exception
            GenerateID = 1
        End Try
    End Function
    
    Public Delegate Sub AccNatureRowChangeEventHandler(ByVal sender As Object, ByVal e As AccNatureRowChangeEvent)
    
    Public Delegate Sub IDGeneratorRowChangeEventHandler(ByVal sender As Object, ByVal e As IDGeneratorRowChangeEvent)
    
    Public Delegate Sub LedgerGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerGroupsRowChangeEvent)
    
    Public Delegate Sub LedgersRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgersRowChangeEvent)
    
    Public Delegate Sub ClinicInformtionRowChangeEventHandler(ByVal sender As Object, ByVal e As ClinicInformtionRowChangeEvent)
    
    Public Delegate Sub OPDDBRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDDBRowChangeEvent)
    
    Public Delegate Sub PatientDBRowChangeEventHandler(ByVal sender As Object, ByVal e As PatientDBRowChangeEvent)
    
    Public Delegate Sub InvOPDParticularRowChangeEventHandler(ByVal sender As Object, ByVal e As InvOPDParticularRowChangeEvent)
    
    Public Delegate Sub OPDbillingviewRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDbillingviewRowChangeEvent)
    
    Public Delegate Sub InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRowChangeEvent)
    
    Public Delegate Sub AdmitviewforbillingRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitviewforbillingRowChangeEvent)
    
    Public Delegate Sub InvoiceAbillparticularRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceAbillparticularRowChangeEvent)
    
    Public Delegate Sub InvItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As InvItemsRowChangeEvent)
    
    Public Delegate Sub InviceDocviewRowChangeEventHandler(ByVal sender As Object, ByVal e As InviceDocviewRowChangeEvent)
    
    Public Delegate Sub DocDBRowChangeEventHandler(ByVal sender As Object, ByVal e As DocDBRowChangeEvent)
    
    Public Delegate Sub EmployeeDBRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeeDBRowChangeEvent)
    
    Public Delegate Sub TransactionDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionDetailsRowChangeEvent)
    
    Public Delegate Sub TransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccNatureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNatureID As Global.System.Data.DataColumn
        
        Private columnNatureName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccNature"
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
        Public ReadOnly Property NatureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NatureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccNatureRow
            Get
                Return CType(Me.Rows(index),AccNatureRow)
            End Get
        End Property
        
        Public Event AccNatureRowChanging As AccNatureRowChangeEventHandler
        
        Public Event AccNatureRowChanged As AccNatureRowChangeEventHandler
        
        Public Event AccNatureRowDeleting As AccNatureRowChangeEventHandler
        
        Public Event AccNatureRowDeleted As AccNatureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAccNatureRow(ByVal row As AccNatureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAccNatureRow(ByVal NatureID As Integer, ByVal NatureName As String) As AccNatureRow
            Dim rowAccNatureRow As AccNatureRow = CType(Me.NewRow,AccNatureRow)
            Dim columnValuesArray() As Object = New Object() {NatureID, NatureName}
            rowAccNatureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccNatureRow)
            Return rowAccNatureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNatureID(ByVal NatureID As Integer) As AccNatureRow
            Return CType(Me.Rows.Find(New Object() {NatureID}),AccNatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccNatureDataTable = CType(MyBase.Clone,AccNatureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccNatureDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNatureID = MyBase.Columns("NatureID")
            Me.columnNatureName = MyBase.Columns("NatureName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNatureID = New Global.System.Data.DataColumn("NatureID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureID)
            Me.columnNatureName = New Global.System.Data.DataColumn("NatureName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNatureID}, true))
            Me.columnNatureID.AllowDBNull = false
            Me.columnNatureID.Unique = true
            Me.columnNatureName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAccNatureRow() As AccNatureRow
            Return CType(Me.NewRow,AccNatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccNatureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccNatureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AccNatureRowChangedEvent) Is Nothing) Then
                RaiseEvent AccNatureRowChanged(Me, New AccNatureRowChangeEvent(CType(e.Row,AccNatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AccNatureRowChangingEvent) Is Nothing) Then
                RaiseEvent AccNatureRowChanging(Me, New AccNatureRowChangeEvent(CType(e.Row,AccNatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccNatureRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccNatureRowDeleted(Me, New AccNatureRowChangeEvent(CType(e.Row,AccNatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccNatureRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccNatureRowDeleting(Me, New AccNatureRowChangeEvent(CType(e.Row,AccNatureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAccNatureRow(ByVal row As AccNatureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VeldaBexDataSet = New VeldaBexDataSet()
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
            attribute2.FixedValue = "AccNatureDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IDGeneratorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocID As Global.System.Data.DataColumn
        
        Private columnDocName As Global.System.Data.DataColumn
        
        Private columnNextNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IDGenerator"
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
        Public ReadOnly Property DocIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IDGeneratorRow
            Get
                Return CType(Me.Rows(index),IDGeneratorRow)
            End Get
        End Property
        
        Public Event IDGeneratorRowChanging As IDGeneratorRowChangeEventHandler
        
    End Class
    
End Class
