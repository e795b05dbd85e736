<Global.System.Serializable(), _
 Global.System.Xml.Serialization.XmlRoot("OPDDataSet"), _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerCategory("code"), _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet")> _
Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAbook As AbookDataTable
    
    Private tableAccNature As AccNatureDataTable
    
    Private tableAdmit As AdmitDataTable
    
    Private tableAdrugtreat As AdrugtreatDataTable
    
    Private tableAppointment As AppointmentDataTable
    
    Private tableAtreatDB As AtreatDBDataTable
    
    Private tableBed As BedDataTable
    
    Private tableClinicInformtion As ClinicInformtionDataTable
    
    Private tableDeathCertificate As DeathCertificateDataTable
    
    Private tableDepartment As DepartmentDataTable
    
    Private tableDignosisMaster As DignosisMasterDataTable
    
    Private tableDischarge As DischargeDataTable
    
    Private tableDocDB As DocDBDataTable
    
    Private tableDrugsTreatDB As DrugsTreatDBDataTable
    
    Private tableDTypes As DTypesDataTable
    
    Private tableEmployeeDB As EmployeeDBDataTable
    
    Private tableEnquiry As EnquiryDataTable
    
    Private tableFDDrugHead As FDDrugHeadDataTable
    
    Private tableFDrugCategary As FDrugCategaryDataTable
    
    Private tableFDTDrugType As FDTDrugTypeDataTable
    
    Private tableFHdesign As FHdesignDataTable
    
    Private tableFTdesign As FTdesignDataTable
    
    Private tableGExamDB As GExamDBDataTable
    
    Private tableIDGenerator As IDGeneratorDataTable
    
    Private tableInvItems As InvItemsDataTable
    
    Private tableInvLAB As InvLABDataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tableInvoiceAbillparticular As InvoiceAbillparticularDataTable
    
    Private tableInvOPDParticular As InvOPDParticularDataTable
    
    Private tableJobtitle As JobtitleDataTable
    
    Private tableKey As KeyDataTable
    
    Private tableLabparticulars As LabparticularsDataTable
    
    Private tableLabTemplate As LabTemplateDataTable
    
    Private tableLeavCertificate As LeavCertificateDataTable
    
    Private tableLedgerGroups As LedgerGroupsDataTable
    
    Private tableLedgers As LedgersDataTable
    
    Private tableLoginHistory As LoginHistoryDataTable
    
    Private tableMedCertificate As MedCertificateDataTable
    
    Private tableMedicalRecord As MedicalRecordDataTable
    
    Private tableOPDDB As OPDDBDataTable
    
    Private tableParticular As ParticularDataTable
    
    Private tablePatientDB As PatientDBDataTable
    
    Private tablePHistoryDB As PHistoryDBDataTable
    
    Private tableRefLetter As RefLetterDataTable
    
    Private tableSEHistoryDB As SEHistoryDBDataTable
    
    Private tableSEParticular As SEParticularDataTable
    
    Private tableSettingA As SettingADataTable
    
    Private tableTemplate As TemplateDataTable
    
    Private tableTransactionDetails As TransactionDetailsDataTable
    
    Private tableTransactions As TransactionsDataTable
    
    Private tableTreatDB As TreatDBDataTable
    
    Private tableUserForms As UserFormsDataTable
    
    Private tableUserPermissions As UserPermissionsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableWard As WardDataTable
    
    Private tableabookview As abookviewDataTable
    
    Private tableAdmitCr_Dr As AdmitCr_DrDataTable
    
    Private tableAdmitview As AdmitviewDataTable
    
    Private tableAdmitviewforbilling As AdmitviewforbillingDataTable
    
    Private tableadviewfordischarge As adviewfordischargeDataTable
    
    Private tableadviewreport As adviewreportDataTable
    
    Private tableAppointmentView As AppointmentViewDataTable
    
    Private tableAPview As APviewDataTable
    
    Private tableAtreatviews As AtreatviewsDataTable
    
    Private tableBalance As BalanceDataTable
    
    Private tableBalsheetAsset As BalsheetAssetDataTable
    
    Private tableBalsheetLiability As BalsheetLiabilityDataTable
    
    Private tableBanBookBankAccs As BanBookBankAccsDataTable
    
    Private tableBbookCashinHandledgers As BbookCashinHandledgersDataTable
    
    Private tableCRRoundnote As CRRoundnoteDataTable
    
    Private tableDischargereport As DischargereportDataTable
    
    Private tableDisview As DisviewDataTable
    
    Private tableDocview As DocviewDataTable
    
    Private tableEmpview As EmpviewDataTable
    
    Private tableGroupHistory As GroupHistoryDataTable
    
    Private tableInviceDocview As InviceDocviewDataTable
    
    Private tableLabtestreport As LabtestreportDataTable
    
    Private tableLedBal As LedBalDataTable
    
    Private tableLedgerMonthwise As LedgerMonthwiseDataTable
    
    Private tableLedHistory As LedHistoryDataTable
    
    Private tableLHview As LHviewDataTable
    
    Private tableMonthwiseLeddisplay As MonthwiseLeddisplayDataTable
    
    Private tableOPD_Cr_Dr As OPD_Cr_DrDataTable
    
    Private tableOPDbillingview As OPDbillingviewDataTable
    
    Private tableOPDBillReport As OPDBillReportDataTable
    
    Private tableOpdGEview As OpdGEviewDataTable
    
    Private tableOPDHistory As OPDHistoryDataTable
    
    Private tableOpdSEview As OpdSEviewDataTable
    
    Private tableopdtreatmentview As opdtreatmentviewDataTable
    
    Private tableopdtreatview As opdtreatviewDataTable
    
    Private tablePdetailsreportview As PdetailsreportviewDataTable
    
    Private tablePLExpenses As PLExpensesDataTable
    
    Private tablePLIncome As PLIncomeDataTable
    
    Private tablePopdview1 As Popdview1DataTable
    
    Private tablePview As PviewDataTable
    
    Private tableSEreport As SEreportDataTable
    
    Private tableTretviewreport As TretviewreportDataTable
    
    Private tableTrialBalance As TrialBalanceDataTable
    
    Private tableView1 As View1DataTable
    
    Private tableViewMRN As ViewMRNDataTable
    
    Private tablePC As PCDataTable
    
    Private tableMC As MCDataTable
    
    Private tableLC As LCDataTable
    
    Private tableDC As DCDataTable
    
    Private tableOPDDis As OPDDisDataTable
    
    Private tableAllRoundnote As AllRoundnoteDataTable
    
    Private tableAllTretviewrpt As AllTretviewrptDataTable
    
    Private tableAdmitReportviewforprint As AdmitReportviewforprintDataTable
    
    Private relationFK_Admit_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_Adrugtreat_AtreatDB As Global.System.Data.DataRelation
    
    Private relationFK_Appointment_Abook As Global.System.Data.DataRelation
    
    Private relationFK_Appointment_DocDB As Global.System.Data.DataRelation
    
    Private relationFK_AtreatDB_Admit As Global.System.Data.DataRelation
    
    Private relationFK_Bed_Ward As Global.System.Data.DataRelation
    
    Private relationFK_DeathCertificate_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_Discharge_Admit As Global.System.Data.DataRelation
    
    Private relationFK_DocDB_Ledgers As Global.System.Data.DataRelation
    
    Private relationFK_DrugsTreatDB_TreatDB As Global.System.Data.DataRelation
    
    Private relationFK_EmployeeDB_Ledgers As Global.System.Data.DataRelation
    
    Private relationFK_FDDrugHead_FDrugCategary As Global.System.Data.DataRelation
    
    Private relationFK_FDTDrugType_DTypes As Global.System.Data.DataRelation
    
    Private relationFK_FDTDrugType_FDDrugHead As Global.System.Data.DataRelation
    
    Private relationFK_FTdesign_FHdesign As Global.System.Data.DataRelation
    
    Private relationFK_GExamDB_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_InvItems_Invoice As Global.System.Data.DataRelation
    
    Private relationFK_InvItems_InvoiceAbillparticular As Global.System.Data.DataRelation
    
    Private relationFK_InvLAB_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_Invoice_Transactions1 As Global.System.Data.DataRelation
    
    Private relationFK_Labparticulars_InvLAB As Global.System.Data.DataRelation
    
    Private relationFK_LeavCertificate_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_LedgerGroups_AccNature As Global.System.Data.DataRelation
    
    Private relationFK_LedgerGroups_LedgerGroups As Global.System.Data.DataRelation
    
    Private relationFK_Ledgers_LedgerGroups As Global.System.Data.DataRelation
    
    Private relationFK_LoginHistory_Users As Global.System.Data.DataRelation
    
    Private relationFK_MedCertificate_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_OPDDB_DocDB As Global.System.Data.DataRelation
    
    Private relationFK_OPDDB_MedicalRecord As Global.System.Data.DataRelation
    
    Private relationFK_OPDDB_PatientDB As Global.System.Data.DataRelation
    
    Private relationFK_Particular_PHistoryDB As Global.System.Data.DataRelation
    
    Private relationFK_PatientDB_Ledgers As Global.System.Data.DataRelation
    
    Private relationFK_PHistoryDB_OPDDB2 As Global.System.Data.DataRelation
    
    Private relationFK_RefLetter_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_SEHistoryDB_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_SEParticular_SEHistoryDB As Global.System.Data.DataRelation
    
    Private relationFK_TransactionDetails_Ledgers As Global.System.Data.DataRelation
    
    Private relationFK_TransactionDetails_Transactions As Global.System.Data.DataRelation
    
    Private relationFK_TreatDB_OPDDB As Global.System.Data.DataRelation
    
    Private relationFK_UserPermissions_Users As Global.System.Data.DataRelation
    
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

End Class
