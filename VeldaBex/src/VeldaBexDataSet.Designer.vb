Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VeldaBexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VeldaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccNature As AccNatureDataTable
    
    Private tableIDGenerator As IDGeneratorDataTable
    
    Private tableLedgerGroups As LedgerGroupsDataTable
    
    Private tableLedgers As LedgersDataTable
    
    Private tableClinicInformtion As ClinicInformtionDataTable
    
    Private tableOPDDB As OPDDBDataTable
    
    Private tablePatientDB As PatientDBDataTable
    
    Private tableInvOPDParticular As InvOPDParticularDataTable
    
    Private tableOPDbillingview As OPDbillingviewDataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tableAdmitviewforbilling As AdmitviewforbillingDataTable
    
    Private tableInvoiceAbillparticular As InvoiceAbillparticularDataTable
    
    Private tableInvItems As InvItemsDataTable
    
    Private tableInviceDocview As InviceDocviewDataTable
    
    Private tableDocDB As DocDBDataTable
    
    Private tableEmployeeDB As EmployeeDBDataTable
    
    Private tableTransactionDetails As TransactionDetailsDataTable
    
    Private tableTransactions As TransactionsDataTable
    
    Private relationFK_LedgerGroups_LedgerGroups As Global.System.Data.DataRelation
    
    Private relationFK_LedgerGroups_AccNature As Global.System.Data.DataRelation
    
    Private relationFK_OPDDB_PatientDB As Global.System.Data.DataRelation
    
    Private relationLedgerGroups_Ledgers As Global.System.Data.DataRelation
    
    Private relationLedgers_PatientDB As Global.System.Data.DataRelation
    
    Private relationFK_InvItems_Invoice As Global.System.Data.DataRelation
    
    Private relationFK_InvItems_InvoiceAbillparticular As Global.System.Data.DataRelation
    
    Private relationFK_OPDDB_DocDB As Global.System.Data.DataRelation
    
    Private relationLedgers_DocDB As Global.System.Data.DataRelation
    
    Private relationLedgers_EmployeeDB As Global.System.Data.DataRelation
    
    Private relationFK_Invoice_Transactions1 As Global.System.Data.DataRelation
    
    Private relationFK_TransactionDetails_Transactions As Global.System.Data.DataRelation
    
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
        Me.InitExpressions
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
            If (Not (ds.Tables("AccNature")) Is Nothing) Then
                MyBase.Tables.Add(New AccNatureDataTable(ds.Tables("AccNature")))
            End If
            If (Not (ds.Tables("IDGenerator")) Is Nothing) Then
                MyBase.Tables.Add(New IDGeneratorDataTable(ds.Tables("IDGenerator")))
            End If
            If (Not (ds.Tables("LedgerGroups")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerGroupsDataTable(ds.Tables("LedgerGroups")))
            End If
            If (Not (ds.Tables("Ledgers")) Is Nothing) Then
                MyBase.Tables.Add(New LedgersDataTable(ds.Tables("Ledgers")))
            End If
            If (Not (ds.Tables("ClinicInformtion")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicInformtionDataTable(ds.Tables("ClinicInformtion")))
            End If
            If (Not (ds.Tables("OPDDB")) Is Nothing) Then
                MyBase.Tables.Add(New OPDDBDataTable(ds.Tables("OPDDB")))
            End If
            If (Not (ds.Tables("PatientDB")) Is Nothing) Then
                MyBase.Tables.Add(New PatientDBDataTable(ds.Tables("PatientDB")))
            End If
            If (Not (ds.Tables("InvOPDParticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvOPDParticularDataTable(ds.Tables("InvOPDParticular")))
            End If
            If (Not (ds.Tables("OPDbillingview")) Is Nothing) Then
                MyBase.Tables.Add(New OPDbillingviewDataTable(ds.Tables("OPDbillingview")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("Admitviewforbilling")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitviewforbillingDataTable(ds.Tables("Admitviewforbilling")))
            End If
            If (Not (ds.Tables("InvoiceAbillparticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceAbillparticularDataTable(ds.Tables("InvoiceAbillparticular")))
            End If
            If (Not (ds.Tables("InvItems")) Is Nothing) Then
                MyBase.Tables.Add(New InvItemsDataTable(ds.Tables("InvItems")))
            End If
            If (Not (ds.Tables("InviceDocview")) Is Nothing) Then
                MyBase.Tables.Add(New InviceDocviewDataTable(ds.Tables("InviceDocview")))
            End If
            If (Not (ds.Tables("DocDB")) Is Nothing) Then
                MyBase.Tables.Add(New DocDBDataTable(ds.Tables("DocDB")))
            End If
            If (Not (ds.Tables("EmployeeDB")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDBDataTable(ds.Tables("EmployeeDB")))
            End If
            If (Not (ds.Tables("TransactionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionDetailsDataTable(ds.Tables("TransactionDetails")))
            End If
            If (Not (ds.Tables("Transactions")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsDataTable(ds.Tables("Transactions")))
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
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccNature() As AccNatureDataTable
        Get
            Return Me.tableAccNature
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IDGenerator() As IDGeneratorDataTable
        Get
            Return Me.tableIDGenerator
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerGroups() As LedgerGroupsDataTable
        Get
            Return Me.tableLedgerGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ledgers() As LedgersDataTable
        Get
            Return Me.tableLedgers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClinicInformtion() As ClinicInformtionDataTable
        Get
            Return Me.tableClinicInformtion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPDDB() As OPDDBDataTable
        Get
            Return Me.tableOPDDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PatientDB() As PatientDBDataTable
        Get
            Return Me.tablePatientDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvOPDParticular() As InvOPDParticularDataTable
        Get
            Return Me.tableInvOPDParticular
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPDbillingview() As OPDbillingviewDataTable
        Get
            Return Me.tableOPDbillingview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice() As InvoiceDataTable
        Get
            Return Me.tableInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Admitviewforbilling() As AdmitviewforbillingDataTable
        Get
            Return Me.tableAdmitviewforbilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceAbillparticular() As InvoiceAbillparticularDataTable
        Get
            Return Me.tableInvoiceAbillparticular
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvItems() As InvItemsDataTable
        Get
            Return Me.tableInvItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InviceDocview() As InviceDocviewDataTable
        Get
            Return Me.tableInviceDocview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocDB() As DocDBDataTable
        Get
            Return Me.tableDocDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeDB() As EmployeeDBDataTable
        Get
            Return Me.tableEmployeeDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransactionDetails() As TransactionDetailsDataTable
        Get
            Return Me.tableTransactionDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transactions() As TransactionsDataTable
        Get
            Return Me.tableTransactions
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
        Dim cln As VeldaBexDataSet = CType(MyBase.Clone,VeldaBexDataSet)
        cln.InitVars
        cln.InitExpressions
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
            If (Not (ds.Tables("AccNature")) Is Nothing) Then
                MyBase.Tables.Add(New AccNatureDataTable(ds.Tables("AccNature")))
            End If
            If (Not (ds.Tables("IDGenerator")) Is Nothing) Then
                MyBase.Tables.Add(New IDGeneratorDataTable(ds.Tables("IDGenerator")))
            End If
            If (Not (ds.Tables("LedgerGroups")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerGroupsDataTable(ds.Tables("LedgerGroups")))
            End If
            If (Not (ds.Tables("Ledgers")) Is Nothing) Then
                MyBase.Tables.Add(New LedgersDataTable(ds.Tables("Ledgers")))
            End If
            If (Not (ds.Tables("ClinicInformtion")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicInformtionDataTable(ds.Tables("ClinicInformtion")))
            End If
            If (Not (ds.Tables("OPDDB")) Is Nothing) Then
                MyBase.Tables.Add(New OPDDBDataTable(ds.Tables("OPDDB")))
            End If
            If (Not (ds.Tables("PatientDB")) Is Nothing) Then
                MyBase.Tables.Add(New PatientDBDataTable(ds.Tables("PatientDB")))
            End If
            If (Not (ds.Tables("InvOPDParticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvOPDParticularDataTable(ds.Tables("InvOPDParticular")))
            End If
            If (Not (ds.Tables("OPDbillingview")) Is Nothing) Then
                MyBase.Tables.Add(New OPDbillingviewDataTable(ds.Tables("OPDbillingview")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("Admitviewforbilling")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitviewforbillingDataTable(ds.Tables("Admitviewforbilling")))
            End If
            If (Not (ds.Tables("InvoiceAbillparticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceAbillparticularDataTable(ds.Tables("InvoiceAbillparticular")))
            End If
            If (Not (ds.Tables("InvItems")) Is Nothing) Then
                MyBase.Tables.Add(New InvItemsDataTable(ds.Tables("InvItems")))
            End If
            If (Not (ds.Tables("InviceDocview")) Is Nothing) Then
                MyBase.Tables.Add(New InviceDocviewDataTable(ds.Tables("InviceDocview")))
            End If
            If (Not (ds.Tables("DocDB")) Is Nothing) Then
                MyBase.Tables.Add(New DocDBDataTable(ds.Tables("DocDB")))
            End If
            If (Not (ds.Tables("EmployeeDB")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDBDataTable(ds.Tables("EmployeeDB")))
            End If
            If (Not (ds.Tables("TransactionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionDetailsDataTable(ds.Tables("TransactionDetails")))
            End If
            If (Not (ds.Tables("Transactions")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsDataTable(ds.Tables("Transactions")))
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
        Me.tableAccNature = CType(MyBase.Tables("AccNature"),AccNatureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccNature) Is Nothing) Then
                Me.tableAccNature.InitVars
            End If
        End If
        Me.tableIDGenerator = CType(MyBase.Tables("IDGenerator"),IDGeneratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDGenerator) Is Nothing) Then
                Me.tableIDGenerator.InitVars
            End If
        End If
        Me.tableLedgerGroups = CType(MyBase.Tables("LedgerGroups"),LedgerGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerGroups) Is Nothing) Then
                Me.tableLedgerGroups.InitVars
            End If
        End If
        Me.tableLedgers = CType(MyBase.Tables("Ledgers"),LedgersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgers) Is Nothing) Then
                Me.tableLedgers.InitVars
            End If
        End If
        Me.tableClinicInformtion = CType(MyBase.Tables("ClinicInformtion"),ClinicInformtionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClinicInformtion) Is Nothing) Then
                Me.tableClinicInformtion.InitVars
            End If
        End If
        Me.tableOPDDB = CType(MyBase.Tables("OPDDB"),OPDDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDDB) Is Nothing) Then
                Me.tableOPDDB.InitVars
            End If
        End If
        Me.tablePatientDB = CType(MyBase.Tables("PatientDB"),PatientDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatientDB) Is Nothing) Then
                Me.tablePatientDB.InitVars
            End If
        End If
        Me.tableInvOPDParticular = CType(MyBase.Tables("InvOPDParticular"),InvOPDParticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvOPDParticular) Is Nothing) Then
                Me.tableInvOPDParticular.InitVars
            End If
        End If
        Me.tableOPDbillingview = CType(MyBase.Tables("OPDbillingview"),OPDbillingviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDbillingview) Is Nothing) Then
                Me.tableOPDbillingview.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tableAdmitviewforbilling = CType(MyBase.Tables("Admitviewforbilling"),AdmitviewforbillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitviewforbilling) Is Nothing) Then
                Me.tableAdmitviewforbilling.InitVars
            End If
        End If
        Me.tableInvoiceAbillparticular = CType(MyBase.Tables("InvoiceAbillparticular"),InvoiceAbillparticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceAbillparticular) Is Nothing) Then
                Me.tableInvoiceAbillparticular.InitVars
            End If
        End If
        Me.tableInvItems = CType(MyBase.Tables("InvItems"),InvItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvItems) Is Nothing) Then
                Me.tableInvItems.InitVars
            End If
        End If
        Me.tableInviceDocview = CType(MyBase.Tables("InviceDocview"),InviceDocviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInviceDocview) Is Nothing) Then
                Me.tableInviceDocview.InitVars
            End If
        End If
        Me.tableDocDB = CType(MyBase.Tables("DocDB"),DocDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocDB) Is Nothing) Then
                Me.tableDocDB.InitVars
            End If
        End If
        Me.tableEmployeeDB = CType(MyBase.Tables("EmployeeDB"),EmployeeDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeDB) Is Nothing) Then
                Me.tableEmployeeDB.InitVars
            End If
        End If
        Me.tableTransactionDetails = CType(MyBase.Tables("TransactionDetails"),TransactionDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactionDetails) Is Nothing) Then
                Me.tableTransactionDetails.InitVars
            End If
        End If
        Me.tableTransactions = CType(MyBase.Tables("Transactions"),TransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactions) Is Nothing) Then
                Me.tableTransactions.InitVars
            End If
        End If
        Me.relationFK_LedgerGroups_LedgerGroups = Me.Relations("FK_LedgerGroups_LedgerGroups")
        Me.relationFK_LedgerGroups_AccNature = Me.Relations("FK_LedgerGroups_AccNature")
        Me.relationFK_OPDDB_PatientDB = Me.Relations("FK_OPDDB_PatientDB")
        Me.relationLedgerGroups_Ledgers = Me.Relations("LedgerGroups_Ledgers")
        Me.relationLedgers_PatientDB = Me.Relations("Ledgers_PatientDB")
        Me.relationFK_InvItems_Invoice = Me.Relations("FK_InvItems_Invoice")
        Me.relationFK_InvItems_InvoiceAbillparticular = Me.Relations("FK_InvItems_InvoiceAbillparticular")
        Me.relationFK_OPDDB_DocDB = Me.Relations("FK_OPDDB_DocDB")
        Me.relationLedgers_DocDB = Me.Relations("Ledgers_DocDB")
        Me.relationLedgers_EmployeeDB = Me.Relations("Ledgers_EmployeeDB")
        Me.relationFK_Invoice_Transactions1 = Me.Relations("FK_Invoice_Transactions1")
        Me.relationFK_TransactionDetails_Transactions = Me.Relations("FK_TransactionDetails_Transactions")
    End Sub
    
End Class
