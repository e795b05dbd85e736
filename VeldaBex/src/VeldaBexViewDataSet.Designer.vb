'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VeldaBexViewDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VeldaBexViewDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableLedHistory As LedHistoryDataTable
    
    Private tableTrialBalance As TrialBalanceDataTable
    
    Private tableLedgerVouchers As LedgerVouchersDataTable
    
    Private tableDayBook As DayBookDataTable
    
    Private tableGroupVouchers As GroupVouchersDataTable
    
    Private tableOPD_Cr_Dr As OPD_Cr_DrDataTable
    
    Private tableAdmitCr_Dr As AdmitCr_DrDataTable
    
    Private tablePLIncome As PLIncomeDataTable
    
    Private tablePLExpenses As PLExpensesDataTable
    
    Private tableBalsheetAsset As BalsheetAssetDataTable
    
    Private tableBalsheetLiability As BalsheetLiabilityDataTable
    
    Private tableBanBookBankAccs As BanBookBankAccsDataTable
    
    Private tableBbookCashinHandledgers As BbookCashinHandledgersDataTable
    
    Private tableBalance As BalanceDataTable
    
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
            If (Not (ds.Tables("LedHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LedHistoryDataTable(ds.Tables("LedHistory")))
            End If
            If (Not (ds.Tables("TrialBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TrialBalanceDataTable(ds.Tables("TrialBalance")))
            End If
            If (Not (ds.Tables("LedgerVouchers")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerVouchersDataTable(ds.Tables("LedgerVouchers")))
            End If
            If (Not (ds.Tables("DayBook")) Is Nothing) Then
                MyBase.Tables.Add(New DayBookDataTable(ds.Tables("DayBook")))
            End If
            If (Not (ds.Tables("GroupVouchers")) Is Nothing) Then
                MyBase.Tables.Add(New GroupVouchersDataTable(ds.Tables("GroupVouchers")))
            End If
            If (Not (ds.Tables("OPD_Cr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New OPD_Cr_DrDataTable(ds.Tables("OPD_Cr_Dr")))
            End If
            If (Not (ds.Tables("AdmitCr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitCr_DrDataTable(ds.Tables("AdmitCr_Dr")))
            End If
            If (Not (ds.Tables("PLIncome")) Is Nothing) Then
                MyBase.Tables.Add(New PLIncomeDataTable(ds.Tables("PLIncome")))
            End If
            If (Not (ds.Tables("PLExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New PLExpensesDataTable(ds.Tables("PLExpenses")))
            End If
            If (Not (ds.Tables("BalsheetAsset")) Is Nothing) Then
                MyBase.Tables.Add(New BalsheetAssetDataTable(ds.Tables("BalsheetAsset")))
            End If
            If (Not (ds.Tables("BalsheetLiability")) Is Nothing) Then
                MyBase.Tables.Add(New BalsheetLiabilityDataTable(ds.Tables("BalsheetLiability")))
            End If
            If (Not (ds.Tables("BanBookBankAccs")) Is Nothing) Then
                MyBase.Tables.Add(New BanBookBankAccsDataTable(ds.Tables("BanBookBankAccs")))
            End If
            If (Not (ds.Tables("BbookCashinHandledgers")) Is Nothing) Then
                MyBase.Tables.Add(New BbookCashinHandledgersDataTable(ds.Tables("BbookCashinHandledgers")))
            End If
            If (Not (ds.Tables("Balance")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceDataTable(ds.Tables("Balance")))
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
    Public ReadOnly Property LedHistory() As LedHistoryDataTable
        Get
            Return Me.tableLedHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrialBalance() As TrialBalanceDataTable
        Get
            Return Me.tableTrialBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerVouchers() As LedgerVouchersDataTable
        Get
            Return Me.tableLedgerVouchers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DayBook() As DayBookDataTable
        Get
            Return Me.tableDayBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GroupVouchers() As GroupVouchersDataTable
        Get
            Return Me.tableGroupVouchers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPD_Cr_Dr() As OPD_Cr_DrDataTable
        Get
            Return Me.tableOPD_Cr_Dr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdmitCr_Dr() As AdmitCr_DrDataTable
        Get
            Return Me.tableAdmitCr_Dr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLIncome() As PLIncomeDataTable
        Get
            Return Me.tablePLIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLExpenses() As PLExpensesDataTable
        Get
            Return Me.tablePLExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BalsheetAsset() As BalsheetAssetDataTable
        Get
            Return Me.tableBalsheetAsset
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BalsheetLiability() As BalsheetLiabilityDataTable
        Get
            Return Me.tableBalsheetLiability
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BanBookBankAccs() As BanBookBankAccsDataTable
        Get
            Return Me.tableBanBookBankAccs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BbookCashinHandledgers() As BbookCashinHandledgersDataTable
        Get
            Return Me.tableBbookCashinHandledgers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Balance() As BalanceDataTable
        Get
            Return Me.tableBalance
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
        Dim cln As VeldaBexViewDataSet = CType(MyBase.Clone,VeldaBexViewDataSet)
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
            If (Not (ds.Tables("LedHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LedHistoryDataTable(ds.Tables("LedHistory")))
            End If
            If (Not (ds.Tables("TrialBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TrialBalanceDataTable(ds.Tables("TrialBalance")))
            End If
            If (Not (ds.Tables("LedgerVouchers")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerVouchersDataTable(ds.Tables("LedgerVouchers")))
            End If
            If (Not (ds.Tables("DayBook")) Is Nothing) Then
                MyBase.Tables.Add(New DayBookDataTable(ds.Tables("DayBook")))
            End If
            If (Not (ds.Tables("GroupVouchers")) Is Nothing) Then
                MyBase.Tables.Add(New GroupVouchersDataTable(ds.Tables("GroupVouchers")))
            End If
            If (Not (ds.Tables("OPD_Cr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New OPD_Cr_DrDataTable(ds.Tables("OPD_Cr_Dr")))
            End If
            If (Not (ds.Tables("AdmitCr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitCr_DrDataTable(ds.Tables("AdmitCr_Dr")))
            End If
            If (Not (ds.Tables("PLIncome")) Is Nothing) Then
                MyBase.Tables.Add(New PLIncomeDataTable(ds.Tables("PLIncome")))
            End If
            If (Not (ds.Tables("PLExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New PLExpensesDataTable(ds.Tables("PLExpenses")))
            End If
            If (Not (ds.Tables("BalsheetAsset")) Is Nothing) Then
                MyBase.Tables.Add(New BalsheetAssetDataTable(ds.Tables("BalsheetAsset")))
            End If
            If (Not (ds.Tables("BalsheetLiability")) Is Nothing) Then
                MyBase.Tables.Add(New BalsheetLiabilityDataTable(ds.Tables("BalsheetLiability")))
            End If
            If (Not (ds.Tables("BanBookBankAccs")) Is Nothing) Then
                MyBase.Tables.Add(New BanBookBankAccsDataTable(ds.Tables("BanBookBankAccs")))
            End If
            If (Not (ds.Tables("BbookCashinHandledgers")) Is Nothing) Then
                MyBase.Tables.Add(New BbookCashinHandledgersDataTable(ds.Tables("BbookCashinHandledgers")))
            End If
            If (Not (ds.Tables("Balance")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceDataTable(ds.Tables("Balance")))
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
        Me.tableLedHistory = CType(MyBase.Tables("LedHistory"),LedHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedHistory) Is Nothing) Then
                Me.tableLedHistory.InitVars
            End If
        End If
        Me.tableTrialBalance = CType(MyBase.Tables("TrialBalance"),TrialBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrialBalance) Is Nothing) Then
                Me.tableTrialBalance.InitVars
            End If
        End If
        Me.tableLedgerVouchers = CType(MyBase.Tables("LedgerVouchers"),LedgerVouchersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerVouchers) Is Nothing) Then
                Me.tableLedgerVouchers.InitVars
            End If
        End If
        Me.tableDayBook = CType(MyBase.Tables("DayBook"),DayBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDayBook) Is Nothing) Then
                Me.tableDayBook.InitVars
            End If
        End If
        Me.tableGroupVouchers = CType(MyBase.Tables("GroupVouchers"),GroupVouchersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroupVouchers) Is Nothing) Then
                Me.tableGroupVouchers.InitVars
            End If
        End If
        Me.tableOPD_Cr_Dr = CType(MyBase.Tables("OPD_Cr_Dr"),OPD_Cr_DrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPD_Cr_Dr) Is Nothing) Then
                Me.tableOPD_Cr_Dr.InitVars
            End If
        End If
        Me.tableAdmitCr_Dr = CType(MyBase.Tables("AdmitCr_Dr"),AdmitCr_DrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitCr_Dr) Is Nothing) Then
                Me.tableAdmitCr_Dr.InitVars
            End If
        End If
        Me.tablePLIncome = CType(MyBase.Tables("PLIncome"),PLIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLIncome) Is Nothing) Then
                Me.tablePLIncome.InitVars
            End If
        End If
        Me.tablePLExpenses = CType(MyBase.Tables("PLExpenses"),PLExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLExpenses) Is Nothing) Then
                Me.tablePLExpenses.InitVars
            End If
        End If
        Me.tableBalsheetAsset = CType(MyBase.Tables("BalsheetAsset"),BalsheetAssetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalsheetAsset) Is Nothing) Then
                Me.tableBalsheetAsset.InitVars
            End If
        End If
        Me.tableBalsheetLiability = CType(MyBase.Tables("BalsheetLiability"),BalsheetLiabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalsheetLiability) Is Nothing) Then
                Me.tableBalsheetLiability.InitVars
            End If
        End If
        Me.tableBanBookBankAccs = CType(MyBase.Tables("BanBookBankAccs"),BanBookBankAccsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanBookBankAccs) Is Nothing) Then
                Me.tableBanBookBankAccs.InitVars
            End If
        End If
        Me.tableBbookCashinHandledgers = CType(MyBase.Tables("BbookCashinHandledgers"),BbookCashinHandledgersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBbookCashinHandledgers) Is Nothing) Then
                Me.tableBbookCashinHandledgers.InitVars
            End If
        End If
        Me.tableBalance = CType(MyBase.Tables("Balance"),BalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalance) Is Nothing) Then
                Me.tableBalance.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "VeldaBexViewDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VeldaBexViewDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLedHistory = New LedHistoryDataTable()
        MyBase.Tables.Add(Me.tableLedHistory)
        Me.tableTrialBalance = New TrialBalanceDataTable()
        MyBase.Tables.Add(Me.tableTrialBalance)
        Me.tableLedgerVouchers = New LedgerVouchersDataTable()
        MyBase.Tables.Add(Me.tableLedgerVouchers)
        Me.tableDayBook = New DayBookDataTable()
        MyBase.Tables.Add(Me.tableDayBook)
        Me.tableGroupVouchers = New GroupVouchersDataTable()
        MyBase.Tables.Add(Me.tableGroupVouchers)
        Me.tableOPD_Cr_Dr = New OPD_Cr_DrDataTable()
        MyBase.Tables.Add(Me.tableOPD_Cr_Dr)
        Me.tableAdmitCr_Dr = New AdmitCr_DrDataTable()
        MyBase.Tables.Add(Me.tableAdmitCr_Dr)
        Me.tablePLIncome = New PLIncomeDataTable()
        MyBase.Tables.Add(Me.tablePLIncome)
        Me.tablePLExpenses = New PLExpensesDataTable()
        MyBase.Tables.Add(Me.tablePLExpenses)
        Me.tableBalsheetAsset = New BalsheetAssetDataTable()
        MyBase.Tables.Add(Me.tableBalsheetAsset)
        Me.tableBalsheetLiability = New BalsheetLiabilityDataTable()
        MyBase.Tables.Add(Me.tableBalsheetLiability)
        Me.tableBanBookBankAccs = New BanBookBankAccsDataTable()
        MyBase.Tables.Add(Me.tableBanBookBankAccs)
        Me.tableBbookCashinHandledgers = New BbookCashinHandledgersDataTable()
        MyBase.Tables.Add(Me.tableBbookCashinHandledgers)
        Me.tableBalance = New BalanceDataTable()
        MyBase.Tables.Add(Me.tableBalance)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLedHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrialBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLedgerVouchers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDayBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGroupVouchers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPD_Cr_Dr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdmitCr_Dr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePLIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePLExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBalsheetAsset() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBalsheetLiability() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanBookBankAccs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBbookCashinHandledgers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBalance() As Boolean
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
        Dim ds As VeldaBexViewDataSet = New VeldaBexViewDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LedHistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnParticular As Global.System.Data.DataColumn
        
        Private columnParent As Global.System.Data.DataColumn
        
        Private columnDebit As Global.System.Data.DataColumn
        
        Private columnCredit As Global.System.Data.DataColumn
        
        Private columnNature As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LedHistory"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LedHistoryRow
            Get
                Return CType(Me.Rows(index),LedHistoryRow)
            End Get
        End Property
        
        Public Event LedHistoryRowChanging As LedHistoryRowChangeEventHandler
        
        Public Event LedHistoryRowChanged As LedHistoryRowChangeEventHandler
        
        Public Event LedHistoryRowDeleting As LedHistoryRowChangeEventHandler
        
        Public Event LedHistoryRowDeleted As LedHistoryRowChangeEventHandler
        
    End Class
    
End Class
