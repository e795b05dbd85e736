Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Abook")) Is Nothing) Then
                MyBase.Tables.Add(New AbookDataTable(ds.Tables("Abook")))
            End If
            If (Not (ds.Tables("AccNature")) Is Nothing) Then
                MyBase.Tables.Add(New AccNatureDataTable(ds.Tables("AccNature")))
            End If
            If (Not (ds.Tables("Admit")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitDataTable(ds.Tables("Admit")))
            End If
            If (Not (ds.Tables("Adrugtreat")) Is Nothing) Then
                MyBase.Tables.Add(New AdrugtreatDataTable(ds.Tables("Adrugtreat")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("AtreatDB")) Is Nothing) Then
                MyBase.Tables.Add(New AtreatDBDataTable(ds.Tables("AtreatDB")))
            End If
            If (Not (ds.Tables("Bed")) Is Nothing) Then
                MyBase.Tables.Add(New BedDataTable(ds.Tables("Bed")))
            End If
            If (Not (ds.Tables("ClinicInformtion")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicInformtionDataTable(ds.Tables("ClinicInformtion")))
            End If
            If (Not (ds.Tables("DeathCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New DeathCertificateDataTable(ds.Tables("DeathCertificate")))
            End If
            If (Not (ds.Tables("Department")) Is Nothing) Then
                MyBase.Tables.Add(New DepartmentDataTable(ds.Tables("Department")))
            End If
            If (Not (ds.Tables("DignosisMaster")) Is Nothing) Then
                MyBase.Tables.Add(New DignosisMasterDataTable(ds.Tables("DignosisMaster")))
            End If
            If (Not (ds.Tables("Discharge")) Is Nothing) Then
                MyBase.Tables.Add(New DischargeDataTable(ds.Tables("Discharge")))
            End If
            If (Not (ds.Tables("DocDB")) Is Nothing) Then
                MyBase.Tables.Add(New DocDBDataTable(ds.Tables("DocDB")))
            End If
            If (Not (ds.Tables("DrugsTreatDB")) Is Nothing) Then
                MyBase.Tables.Add(New DrugsTreatDBDataTable(ds.Tables("DrugsTreatDB")))
            End If
            If (Not (ds.Tables("DTypes")) Is Nothing) Then
                MyBase.Tables.Add(New DTypesDataTable(ds.Tables("DTypes")))
            End If
            If (Not (ds.Tables("EmployeeDB")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDBDataTable(ds.Tables("EmployeeDB")))
            End If
            If (Not (ds.Tables("Enquiry")) Is Nothing) Then
                MyBase.Tables.Add(New EnquiryDataTable(ds.Tables("Enquiry")))
            End If
            If (Not (ds.Tables("FDDrugHead")) Is Nothing) Then
                MyBase.Tables.Add(New FDDrugHeadDataTable(ds.Tables("FDDrugHead")))
            End If
            If (Not (ds.Tables("FDrugCategary")) Is Nothing) Then
                MyBase.Tables.Add(New FDrugCategaryDataTable(ds.Tables("FDrugCategary")))
            End If
            If (Not (ds.Tables("FDTDrugType")) Is Nothing) Then
                MyBase.Tables.Add(New FDTDrugTypeDataTable(ds.Tables("FDTDrugType")))
            End If
            If (Not (ds.Tables("FHdesign")) Is Nothing) Then
                MyBase.Tables.Add(New FHdesignDataTable(ds.Tables("FHdesign")))
            End If
            If (Not (ds.Tables("FTdesign")) Is Nothing) Then
                MyBase.Tables.Add(New FTdesignDataTable(ds.Tables("FTdesign")))
            End If
            If (Not (ds.Tables("GExamDB")) Is Nothing) Then
                MyBase.Tables.Add(New GExamDBDataTable(ds.Tables("GExamDB")))
            End If
            If (Not (ds.Tables("IDGenerator")) Is Nothing) Then
                MyBase.Tables.Add(New IDGeneratorDataTable(ds.Tables("IDGenerator")))
            End If
            If (Not (ds.Tables("InvItems")) Is Nothing) Then
                MyBase.Tables.Add(New InvItemsDataTable(ds.Tables("InvItems")))
            End If
            If (Not (ds.Tables("InvLAB")) Is Nothing) Then
                MyBase.Tables.Add(New InvLABDataTable(ds.Tables("InvLAB")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("InvoiceAbillparticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceAbillparticularDataTable(ds.Tables("InvoiceAbillparticular")))
            End If
            If (Not (ds.Tables("InvOPDParticular")) Is Nothing) Then
                MyBase.Tables.Add(New InvOPDParticularDataTable(ds.Tables("InvOPDParticular")))
            End If
            If (Not (ds.Tables("Jobtitle")) Is Nothing) Then
                MyBase.Tables.Add(New JobtitleDataTable(ds.Tables("Jobtitle")))
            End If
            If (Not (ds.Tables("Key")) Is Nothing) Then
                MyBase.Tables.Add(New KeyDataTable(ds.Tables("Key")))
            End If
            If (Not (ds.Tables("Labparticulars")) Is Nothing) Then
                MyBase.Tables.Add(New LabparticularsDataTable(ds.Tables("Labparticulars")))
            End If
            If (Not (ds.Tables("LabTemplate")) Is Nothing) Then
                MyBase.Tables.Add(New LabTemplateDataTable(ds.Tables("LabTemplate")))
            End If
            If (Not (ds.Tables("LeavCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New LeavCertificateDataTable(ds.Tables("LeavCertificate")))
            End If
            If (Not (ds.Tables("LedgerGroups")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerGroupsDataTable(ds.Tables("LedgerGroups")))
            End If
            If (Not (ds.Tables("Ledgers")) Is Nothing) Then
                MyBase.Tables.Add(New LedgersDataTable(ds.Tables("Ledgers")))
            End If
            If (Not (ds.Tables("LoginHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LoginHistoryDataTable(ds.Tables("LoginHistory")))
            End If
            If (Not (ds.Tables("MedCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New MedCertificateDataTable(ds.Tables("MedCertificate")))
            End If
            If (Not (ds.Tables("MedicalRecord")) Is Nothing) Then
                MyBase.Tables.Add(New MedicalRecordDataTable(ds.Tables("MedicalRecord")))
            End If
            If (Not (ds.Tables("OPDDB")) Is Nothing) Then
                MyBase.Tables.Add(New OPDDBDataTable(ds.Tables("OPDDB")))
            End If
            If (Not (ds.Tables("Particular")) Is Nothing) Then
                MyBase.Tables.Add(New ParticularDataTable(ds.Tables("Particular")))
            End If
            If (Not (ds.Tables("PatientDB")) Is Nothing) Then
                MyBase.Tables.Add(New PatientDBDataTable(ds.Tables("PatientDB")))
            End If
            If (Not (ds.Tables("PHistoryDB")) Is Nothing) Then
                MyBase.Tables.Add(New PHistoryDBDataTable(ds.Tables("PHistoryDB")))
            End If
            If (Not (ds.Tables("RefLetter")) Is Nothing) Then
                MyBase.Tables.Add(New RefLetterDataTable(ds.Tables("RefLetter")))
            End If
            If (Not (ds.Tables("SEHistoryDB")) Is Nothing) Then
                MyBase.Tables.Add(New SEHistoryDBDataTable(ds.Tables("SEHistoryDB")))
            End If
            If (Not (ds.Tables("SEParticular")) Is Nothing) Then
                MyBase.Tables.Add(New SEParticularDataTable(ds.Tables("SEParticular")))
            End If
            If (Not (ds.Tables("SettingA")) Is Nothing) Then
                MyBase.Tables.Add(New SettingADataTable(ds.Tables("SettingA")))
            End If
            If (Not (ds.Tables("Template")) Is Nothing) Then
                MyBase.Tables.Add(New TemplateDataTable(ds.Tables("Template")))
            End If
            If (Not (ds.Tables("TransactionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionDetailsDataTable(ds.Tables("TransactionDetails")))
            End If
            If (Not (ds.Tables("Transactions")) Is Nothing) Then
                MyBase.Tables.Add(New TransactionsDataTable(ds.Tables("Transactions")))
            End If
            If (Not (ds.Tables("TreatDB")) Is Nothing) Then
                MyBase.Tables.Add(New TreatDBDataTable(ds.Tables("TreatDB")))
            End If
            If (Not (ds.Tables("UserForms")) Is Nothing) Then
                MyBase.Tables.Add(New UserFormsDataTable(ds.Tables("UserForms")))
            End If
            If (Not (ds.Tables("UserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New UserPermissionsDataTable(ds.Tables("UserPermissions")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Ward")) Is Nothing) Then
                MyBase.Tables.Add(New WardDataTable(ds.Tables("Ward")))
            End If
            If (Not (ds.Tables("abookview")) Is Nothing) Then
                MyBase.Tables.Add(New abookviewDataTable(ds.Tables("abookview")))
            End If
            If (Not (ds.Tables("AdmitCr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitCr_DrDataTable(ds.Tables("AdmitCr_Dr")))
            End If
            If (Not (ds.Tables("Admitview")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitviewDataTable(ds.Tables("Admitview")))
            End If
            If (Not (ds.Tables("Admitviewforbilling")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitviewforbillingDataTable(ds.Tables("Admitviewforbilling")))
            End If
            If (Not (ds.Tables("adviewfordischarge")) Is Nothing) Then
                MyBase.Tables.Add(New adviewfordischargeDataTable(ds.Tables("adviewfordischarge")))
            End If
            If (Not (ds.Tables("adviewreport")) Is Nothing) Then
                MyBase.Tables.Add(New adviewreportDataTable(ds.Tables("adviewreport")))
            End If
            If (Not (ds.Tables("AppointmentView")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentViewDataTable(ds.Tables("AppointmentView")))
            End If
            If (Not (ds.Tables("APview")) Is Nothing) Then
                MyBase.Tables.Add(New APviewDataTable(ds.Tables("APview")))
            End If
            If (Not (ds.Tables("Atreatviews")) Is Nothing) Then
                MyBase.Tables.Add(New AtreatviewsDataTable(ds.Tables("Atreatviews")))
            End If
            If (Not (ds.Tables("Balance")) Is Nothing) Then
                MyBase.Tables.Add(New BalanceDataTable(ds.Tables("Balance")))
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
            If (Not (ds.Tables("CRRoundnote")) Is Nothing) Then
                MyBase.Tables.Add(New CRRoundnoteDataTable(ds.Tables("CRRoundnote")))
            End If
            If (Not (ds.Tables("Dischargereport")) Is Nothing) Then
                MyBase.Tables.Add(New DischargereportDataTable(ds.Tables("Dischargereport")))
            End If
            If (Not (ds.Tables("Disview")) Is Nothing) Then
                MyBase.Tables.Add(New DisviewDataTable(ds.Tables("Disview")))
            End If
            If (Not (ds.Tables("Docview")) Is Nothing) Then
                MyBase.Tables.Add(New DocviewDataTable(ds.Tables("Docview")))
            End If
            If (Not (ds.Tables("Empview")) Is Nothing) Then
                MyBase.Tables.Add(New EmpviewDataTable(ds.Tables("Empview")))
            End If
            If (Not (ds.Tables("GroupHistory")) Is Nothing) Then
                MyBase.Tables.Add(New GroupHistoryDataTable(ds.Tables("GroupHistory")))
            End If
            If (Not (ds.Tables("InviceDocview")) Is Nothing) Then
                MyBase.Tables.Add(New InviceDocviewDataTable(ds.Tables("InviceDocview")))
            End If
            If (Not (ds.Tables("Labtestreport")) Is Nothing) Then
                MyBase.Tables.Add(New LabtestreportDataTable(ds.Tables("Labtestreport")))
            End If
            If (Not (ds.Tables("LedBal")) Is Nothing) Then
                MyBase.Tables.Add(New LedBalDataTable(ds.Tables("LedBal")))
            End If
            If (Not (ds.Tables("LedgerMonthwise")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerMonthwiseDataTable(ds.Tables("LedgerMonthwise")))
            End If
            If (Not (ds.Tables("LedHistory")) Is Nothing) Then
                MyBase.Tables.Add(New LedHistoryDataTable(ds.Tables("LedHistory")))
            End If
            If (Not (ds.Tables("LHview")) Is Nothing) Then
                MyBase.Tables.Add(New LHviewDataTable(ds.Tables("LHview")))
            End If
            If (Not (ds.Tables("MonthwiseLeddisplay")) Is Nothing) Then
                MyBase.Tables.Add(New MonthwiseLeddisplayDataTable(ds.Tables("MonthwiseLeddisplay")))
            End If
            If (Not (ds.Tables("OPD_Cr_Dr")) Is Nothing) Then
                MyBase.Tables.Add(New OPD_Cr_DrDataTable(ds.Tables("OPD_Cr_Dr")))
            End If
            If (Not (ds.Tables("OPDbillingview")) Is Nothing) Then
                MyBase.Tables.Add(New OPDbillingviewDataTable(ds.Tables("OPDbillingview")))
            End If
            If (Not (ds.Tables("OPDBillReport")) Is Nothing) Then
                MyBase.Tables.Add(New OPDBillReportDataTable(ds.Tables("OPDBillReport")))
            End If
            If (Not (ds.Tables("OpdGEview")) Is Nothing) Then
                MyBase.Tables.Add(New OpdGEviewDataTable(ds.Tables("OpdGEview")))
            End If
            If (Not (ds.Tables("OPDHistory")) Is Nothing) Then
                MyBase.Tables.Add(New OPDHistoryDataTable(ds.Tables("OPDHistory")))
            End If
            If (Not (ds.Tables("OpdSEview")) Is Nothing) Then
                MyBase.Tables.Add(New OpdSEviewDataTable(ds.Tables("OpdSEview")))
            End If
            If (Not (ds.Tables("opdtreatmentview")) Is Nothing) Then
                MyBase.Tables.Add(New opdtreatmentviewDataTable(ds.Tables("opdtreatmentview")))
            End If
            If (Not (ds.Tables("opdtreatview")) Is Nothing) Then
                MyBase.Tables.Add(New opdtreatviewDataTable(ds.Tables("opdtreatview")))
            End If
            If (Not (ds.Tables("Pdetailsreportview")) Is Nothing) Then
                MyBase.Tables.Add(New PdetailsreportviewDataTable(ds.Tables("Pdetailsreportview")))
            End If
            If (Not (ds.Tables("PLExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New PLExpensesDataTable(ds.Tables("PLExpenses")))
            End If
            If (Not (ds.Tables("PLIncome")) Is Nothing) Then
                MyBase.Tables.Add(New PLIncomeDataTable(ds.Tables("PLIncome")))
            End If
            If (Not (ds.Tables("Popdview1")) Is Nothing) Then
                MyBase.Tables.Add(New Popdview1DataTable(ds.Tables("Popdview1")))
            End If
            If (Not (ds.Tables("Pview")) Is Nothing) Then
                MyBase.Tables.Add(New PviewDataTable(ds.Tables("Pview")))
            End If
            If (Not (ds.Tables("SEreport")) Is Nothing) Then
                MyBase.Tables.Add(New SEreportDataTable(ds.Tables("SEreport")))
            End If
            If (Not (ds.Tables("Tretviewreport")) Is Nothing) Then
                MyBase.Tables.Add(New TretviewreportDataTable(ds.Tables("Tretviewreport")))
            End If
            If (Not (ds.Tables("TrialBalance")) Is Nothing) Then
                MyBase.Tables.Add(New TrialBalanceDataTable(ds.Tables("TrialBalance")))
            End If
            If (Not (ds.Tables("View1")) Is Nothing) Then
                MyBase.Tables.Add(New View1DataTable(ds.Tables("View1")))
            End If
            If (Not (ds.Tables("ViewMRN")) Is Nothing) Then
                MyBase.Tables.Add(New ViewMRNDataTable(ds.Tables("ViewMRN")))
            End If
            If (Not (ds.Tables("PC")) Is Nothing) Then
                MyBase.Tables.Add(New PCDataTable(ds.Tables("PC")))
            End If
            If (Not (ds.Tables("MC")) Is Nothing) Then
                MyBase.Tables.Add(New MCDataTable(ds.Tables("MC")))
            End If
            If (Not (ds.Tables("LC")) Is Nothing) Then
                MyBase.Tables.Add(New LCDataTable(ds.Tables("LC")))
            End If
            If (Not (ds.Tables("DC")) Is Nothing) Then
                MyBase.Tables.Add(New DCDataTable(ds.Tables("DC")))
            End If
            If (Not (ds.Tables("OPDDis")) Is Nothing) Then
                MyBase.Tables.Add(New OPDDisDataTable(ds.Tables("OPDDis")))
            End If
            If (Not (ds.Tables("AllRoundnote")) Is Nothing) Then
                MyBase.Tables.Add(New AllRoundnoteDataTable(ds.Tables("AllRoundnote")))
            End If
            If (Not (ds.Tables("AllTretviewrpt")) Is Nothing) Then
                MyBase.Tables.Add(New AllTretviewrptDataTable(ds.Tables("AllTretviewrpt")))
            End If
            If (Not (ds.Tables("AdmitReportviewforprint")) Is Nothing) Then
                MyBase.Tables.Add(New AdmitReportviewforprintDataTable(ds.Tables("AdmitReportviewforprint")))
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
        Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler1
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Abook() As AbookDataTable
        Get
            Return Me.tableAbook
        End Get
    End Property
    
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
    Public ReadOnly Property Admit() As AdmitDataTable
        Get
            Return Me.tableAdmit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Adrugtreat() As AdrugtreatDataTable
        Get
            Return Me.tableAdrugtreat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment() As AppointmentDataTable
        Get
            Return Me.tableAppointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AtreatDB() As AtreatDBDataTable
        Get
            Return Me.tableAtreatDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bed() As BedDataTable
        Get
            Return Me.tableBed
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeathCertificate() As DeathCertificateDataTable
        Get
            Return Me.tableDeathCertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Department() As DepartmentDataTable
        Get
            Return Me.tableDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DignosisMaster() As DignosisMasterDataTable
        Get
            Return Me.tableDignosisMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Discharge() As DischargeDataTable
        Get
            Return Me.tableDischarge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocDB() As DocDBDataTable
        Get
            Return Me.tableDocDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DrugsTreatDB() As DrugsTreatDBDataTable
        Get
            Return Me.tableDrugsTreatDB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTypes() As DTypesDataTable
        Get
            Return Me.tableDTypes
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Enquiry() As EnquiryDataTable
        Get
            Return Me.tableEnquiry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FDDrugHead() As FDDrugHeadDataTable
        Get
            Return Me.tableFDDrugHead
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FDrugCategary() As FDrugCategaryDataTable
        Get
            Return Me.tableFDrugCategary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FDTDrugType() As FDTDrugTypeDataTable
        Get
            Return Me.tableFDTDrugType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FHdesign() As FHdesignDataTable
        Get
            Return Me.tableFHdesign
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FTdesign() As FTdesignDataTable
        Get
            Return Me.tableFTdesign
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GExamDB() As GExamDBDataTable
        Get
            Return Me.tableGExamDB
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
    Public ReadOnly Property InvItems() As InvItemsDataTable
        Get
            Return Me.tableInvItems
        End Get
    End Property
    
End Class
