Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAbook = CType(MyBase.Tables("Abook"),AbookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAbook) Is Nothing) Then
                Me.tableAbook.InitVars
            End If
        End If
        Me.tableAccNature = CType(MyBase.Tables("AccNature"),AccNatureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccNature) Is Nothing) Then
                Me.tableAccNature.InitVars
            End If
        End If
        Me.tableAdmit = CType(MyBase.Tables("Admit"),AdmitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmit) Is Nothing) Then
                Me.tableAdmit.InitVars
            End If
        End If
        Me.tableAdrugtreat = CType(MyBase.Tables("Adrugtreat"),AdrugtreatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdrugtreat) Is Nothing) Then
                Me.tableAdrugtreat.InitVars
            End If
        End If
        Me.tableAppointment = CType(MyBase.Tables("Appointment"),AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment) Is Nothing) Then
                Me.tableAppointment.InitVars
            End If
        End If
        Me.tableAtreatDB = CType(MyBase.Tables("AtreatDB"),AtreatDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAtreatDB) Is Nothing) Then
                Me.tableAtreatDB.InitVars
            End If
        End If
        Me.tableBed = CType(MyBase.Tables("Bed"),BedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBed) Is Nothing) Then
                Me.tableBed.InitVars
            End If
        End If
        Me.tableClinicInformtion = CType(MyBase.Tables("ClinicInformtion"),ClinicInformtionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClinicInformtion) Is Nothing) Then
                Me.tableClinicInformtion.InitVars
            End If
        End If
        Me.tableDeathCertificate = CType(MyBase.Tables("DeathCertificate"),DeathCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeathCertificate) Is Nothing) Then
                Me.tableDeathCertificate.InitVars
            End If
        End If
        Me.tableDepartment = CType(MyBase.Tables("Department"),DepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartment) Is Nothing) Then
                Me.tableDepartment.InitVars
            End If
        End If
        Me.tableDignosisMaster = CType(MyBase.Tables("DignosisMaster"),DignosisMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDignosisMaster) Is Nothing) Then
                Me.tableDignosisMaster.InitVars
            End If
        End If
        Me.tableDischarge = CType(MyBase.Tables("Discharge"),DischargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDischarge) Is Nothing) Then
                Me.tableDischarge.InitVars
            End If
        End If
        Me.tableDocDB = CType(MyBase.Tables("DocDB"),DocDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocDB) Is Nothing) Then
                Me.tableDocDB.InitVars
            End If
        End If
        Me.tableDrugsTreatDB = CType(MyBase.Tables("DrugsTreatDB"),DrugsTreatDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDrugsTreatDB) Is Nothing) Then
                Me.tableDrugsTreatDB.InitVars
            End If
        End If
        Me.tableDTypes = CType(MyBase.Tables("DTypes"),DTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTypes) Is Nothing) Then
                Me.tableDTypes.InitVars
            End If
        End If
        Me.tableEmployeeDB = CType(MyBase.Tables("EmployeeDB"),EmployeeDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeDB) Is Nothing) Then
                Me.tableEmployeeDB.InitVars
            End If
        End If
        Me.tableEnquiry = CType(MyBase.Tables("Enquiry"),EnquiryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnquiry) Is Nothing) Then
                Me.tableEnquiry.InitVars
            End If
        End If
        Me.tableFDDrugHead = CType(MyBase.Tables("FDDrugHead"),FDDrugHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFDDrugHead) Is Nothing) Then
                Me.tableFDDrugHead.InitVars
            End If
        End If
        Me.tableFDrugCategary = CType(MyBase.Tables("FDrugCategary"),FDrugCategaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFDrugCategary) Is Nothing) Then
                Me.tableFDrugCategary.InitVars
            End If
        End If
        Me.tableFDTDrugType = CType(MyBase.Tables("FDTDrugType"),FDTDrugTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFDTDrugType) Is Nothing) Then
                Me.tableFDTDrugType.InitVars
            End If
        End If
        Me.tableFHdesign = CType(MyBase.Tables("FHdesign"),FHdesignDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFHdesign) Is Nothing) Then
                Me.tableFHdesign.InitVars
            End If
        End If
        Me.tableFTdesign = CType(MyBase.Tables("FTdesign"),FTdesignDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFTdesign) Is Nothing) Then
                Me.tableFTdesign.InitVars
            End If
        End If
        Me.tableGExamDB = CType(MyBase.Tables("GExamDB"),GExamDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGExamDB) Is Nothing) Then
                Me.tableGExamDB.InitVars
            End If
        End If
        Me.tableIDGenerator = CType(MyBase.Tables("IDGenerator"),IDGeneratorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIDGenerator) Is Nothing) Then
                Me.tableIDGenerator.InitVars
            End If
        End If
        Me.tableInvItems = CType(MyBase.Tables("InvItems"),InvItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvItems) Is Nothing) Then
                Me.tableInvItems.InitVars
            End If
        End If
        Me.tableInvLAB = CType(MyBase.Tables("InvLAB"),InvLABDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvLAB) Is Nothing) Then
                Me.tableInvLAB.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tableInvoiceAbillparticular = CType(MyBase.Tables("InvoiceAbillparticular"),InvoiceAbillparticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceAbillparticular) Is Nothing) Then
                Me.tableInvoiceAbillparticular.InitVars
            End If
        End If
        Me.tableInvOPDParticular = CType(MyBase.Tables("InvOPDParticular"),InvOPDParticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvOPDParticular) Is Nothing) Then
                Me.tableInvOPDParticular.InitVars
            End If
        End If
        Me.tableJobtitle = CType(MyBase.Tables("Jobtitle"),JobtitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobtitle) Is Nothing) Then
                Me.tableJobtitle.InitVars
            End If
        End If
        Me.tableKey = CType(MyBase.Tables("Key"),KeyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKey) Is Nothing) Then
                Me.tableKey.InitVars
            End If
        End If
        Me.tableLabparticulars = CType(MyBase.Tables("Labparticulars"),LabparticularsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabparticulars) Is Nothing) Then
                Me.tableLabparticulars.InitVars
            End If
        End If
        Me.tableLabTemplate = CType(MyBase.Tables("LabTemplate"),LabTemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabTemplate) Is Nothing) Then
                Me.tableLabTemplate.InitVars
            End If
        End If
        Me.tableLeavCertificate = CType(MyBase.Tables("LeavCertificate"),LeavCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLeavCertificate) Is Nothing) Then
                Me.tableLeavCertificate.InitVars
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
        Me.tableLoginHistory = CType(MyBase.Tables("LoginHistory"),LoginHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoginHistory) Is Nothing) Then
                Me.tableLoginHistory.InitVars
            End If
        End If
        Me.tableMedCertificate = CType(MyBase.Tables("MedCertificate"),MedCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedCertificate) Is Nothing) Then
                Me.tableMedCertificate.InitVars
            End If
        End If
        Me.tableMedicalRecord = CType(MyBase.Tables("MedicalRecord"),MedicalRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicalRecord) Is Nothing) Then
                Me.tableMedicalRecord.InitVars
            End If
        End If
        Me.tableOPDDB = CType(MyBase.Tables("OPDDB"),OPDDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDDB) Is Nothing) Then
                Me.tableOPDDB.InitVars
            End If
        End If
        Me.tableParticular = CType(MyBase.Tables("Particular"),ParticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticular) Is Nothing) Then
                Me.tableParticular.InitVars
            End If
        End If
        Me.tablePatientDB = CType(MyBase.Tables("PatientDB"),PatientDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatientDB) Is Nothing) Then
                Me.tablePatientDB.InitVars
            End If
        End If
        Me.tablePHistoryDB = CType(MyBase.Tables("PHistoryDB"),PHistoryDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePHistoryDB) Is Nothing) Then
                Me.tablePHistoryDB.InitVars
            End If
        End If
        Me.tableRefLetter = CType(MyBase.Tables("RefLetter"),RefLetterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefLetter) Is Nothing) Then
                Me.tableRefLetter.InitVars
            End If
        End If
        Me.tableSEHistoryDB = CType(MyBase.Tables("SEHistoryDB"),SEHistoryDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEHistoryDB) Is Nothing) Then
                Me.tableSEHistoryDB.InitVars
            End If
        End If
        Me.tableSEParticular = CType(MyBase.Tables("SEParticular"),SEParticularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEParticular) Is Nothing) Then
                Me.tableSEParticular.InitVars
            End If
        End If
        Me.tableSettingA = CType(MyBase.Tables("SettingA"),SettingADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettingA) Is Nothing) Then
                Me.tableSettingA.InitVars
            End If
        End If
        Me.tableTemplate = CType(MyBase.Tables("Template"),TemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemplate) Is Nothing) Then
                Me.tableTemplate.InitVars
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
        Me.tableTreatDB = CType(MyBase.Tables("TreatDB"),TreatDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTreatDB) Is Nothing) Then
                Me.tableTreatDB.InitVars
            End If
        End If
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
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableWard = CType(MyBase.Tables("Ward"),WardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWard) Is Nothing) Then
                Me.tableWard.InitVars
            End If
        End If
        Me.tableabookview = CType(MyBase.Tables("abookview"),abookviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableabookview) Is Nothing) Then
                Me.tableabookview.InitVars
            End If
        End If
        Me.tableAdmitCr_Dr = CType(MyBase.Tables("AdmitCr_Dr"),AdmitCr_DrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitCr_Dr) Is Nothing) Then
                Me.tableAdmitCr_Dr.InitVars
            End If
        End If
        Me.tableAdmitview = CType(MyBase.Tables("Admitview"),AdmitviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitview) Is Nothing) Then
                Me.tableAdmitview.InitVars
            End If
        End If
        Me.tableAdmitviewforbilling = CType(MyBase.Tables("Admitviewforbilling"),AdmitviewforbillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitviewforbilling) Is Nothing) Then
                Me.tableAdmitviewforbilling.InitVars
            End If
        End If
        Me.tableadviewfordischarge = CType(MyBase.Tables("adviewfordischarge"),adviewfordischargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadviewfordischarge) Is Nothing) Then
                Me.tableadviewfordischarge.InitVars
            End If
        End If
        Me.tableadviewreport = CType(MyBase.Tables("adviewreport"),adviewreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableadviewreport) Is Nothing) Then
                Me.tableadviewreport.InitVars
            End If
        End If
        Me.tableAppointmentView = CType(MyBase.Tables("AppointmentView"),AppointmentViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentView) Is Nothing) Then
                Me.tableAppointmentView.InitVars
            End If
        End If
        Me.tableAPview = CType(MyBase.Tables("APview"),APviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPview) Is Nothing) Then
                Me.tableAPview.InitVars
            End If
        End If
        Me.tableAtreatviews = CType(MyBase.Tables("Atreatviews"),AtreatviewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAtreatviews) Is Nothing) Then
                Me.tableAtreatviews.InitVars
            End If
        End If
        Me.tableBalance = CType(MyBase.Tables("Balance"),BalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalance) Is Nothing) Then
                Me.tableBalance.InitVars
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
        Me.tableCRRoundnote = CType(MyBase.Tables("CRRoundnote"),CRRoundnoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCRRoundnote) Is Nothing) Then
                Me.tableCRRoundnote.InitVars
            End If
        End If
        Me.tableDischargereport = CType(MyBase.Tables("Dischargereport"),DischargereportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDischargereport) Is Nothing) Then
                Me.tableDischargereport.InitVars
            End If
        End If
        Me.tableDisview = CType(MyBase.Tables("Disview"),DisviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDisview) Is Nothing) Then
                Me.tableDisview.InitVars
            End If
        End If
        Me.tableDocview = CType(MyBase.Tables("Docview"),DocviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocview) Is Nothing) Then
                Me.tableDocview.InitVars
            End If
        End If
        Me.tableEmpview = CType(MyBase.Tables("Empview"),EmpviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpview) Is Nothing) Then
                Me.tableEmpview.InitVars
            End If
        End If
        Me.tableGroupHistory = CType(MyBase.Tables("GroupHistory"),GroupHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroupHistory) Is Nothing) Then
                Me.tableGroupHistory.InitVars
            End If
        End If
        Me.tableInviceDocview = CType(MyBase.Tables("InviceDocview"),InviceDocviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInviceDocview) Is Nothing) Then
                Me.tableInviceDocview.InitVars
            End If
        End If
        Me.tableLabtestreport = CType(MyBase.Tables("Labtestreport"),LabtestreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabtestreport) Is Nothing) Then
                Me.tableLabtestreport.InitVars
            End If
        End If
        Me.tableLedBal = CType(MyBase.Tables("LedBal"),LedBalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedBal) Is Nothing) Then
                Me.tableLedBal.InitVars
            End If
        End If
        Me.tableLedgerMonthwise = CType(MyBase.Tables("LedgerMonthwise"),LedgerMonthwiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerMonthwise) Is Nothing) Then
                Me.tableLedgerMonthwise.InitVars
            End If
        End If
        Me.tableLedHistory = CType(MyBase.Tables("LedHistory"),LedHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedHistory) Is Nothing) Then
                Me.tableLedHistory.InitVars
            End If
        End If
        Me.tableLHview = CType(MyBase.Tables("LHview"),LHviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLHview) Is Nothing) Then
                Me.tableLHview.InitVars
            End If
        End If
        Me.tableMonthwiseLeddisplay = CType(MyBase.Tables("MonthwiseLeddisplay"),MonthwiseLeddisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthwiseLeddisplay) Is Nothing) Then
                Me.tableMonthwiseLeddisplay.InitVars
            End If
        End If
        Me.tableOPD_Cr_Dr = CType(MyBase.Tables("OPD_Cr_Dr"),OPD_Cr_DrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPD_Cr_Dr) Is Nothing) Then
                Me.tableOPD_Cr_Dr.InitVars
            End If
        End If
        Me.tableOPDbillingview = CType(MyBase.Tables("OPDbillingview"),OPDbillingviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDbillingview) Is Nothing) Then
                Me.tableOPDbillingview.InitVars
            End If
        End If
        Me.tableOPDBillReport = CType(MyBase.Tables("OPDBillReport"),OPDBillReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDBillReport) Is Nothing) Then
                Me.tableOPDBillReport.InitVars
            End If
        End If
        Me.tableOpdGEview = CType(MyBase.Tables("OpdGEview"),OpdGEviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpdGEview) Is Nothing) Then
                Me.tableOpdGEview.InitVars
            End If
        End If
        Me.tableOPDHistory = CType(MyBase.Tables("OPDHistory"),OPDHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDHistory) Is Nothing) Then
                Me.tableOPDHistory.InitVars
            End If
        End If
        Me.tableOpdSEview = CType(MyBase.Tables("OpdSEview"),OpdSEviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpdSEview) Is Nothing) Then
                Me.tableOpdSEview.InitVars
            End If
        End If
        Me.tableopdtreatmentview = CType(MyBase.Tables("opdtreatmentview"),opdtreatmentviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopdtreatmentview) Is Nothing) Then
                Me.tableopdtreatmentview.InitVars
            End If
        End If
        Me.tableopdtreatview = CType(MyBase.Tables("opdtreatview"),opdtreatviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopdtreatview) Is Nothing) Then
                Me.tableopdtreatview.InitVars
            End If
        End If
        Me.tablePdetailsreportview = CType(MyBase.Tables("Pdetailsreportview"),PdetailsreportviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePdetailsreportview) Is Nothing) Then
                Me.tablePdetailsreportview.InitVars
            End If
        End If
        Me.tablePLExpenses = CType(MyBase.Tables("PLExpenses"),PLExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLExpenses) Is Nothing) Then
                Me.tablePLExpenses.InitVars
            End If
        End If
        Me.tablePLIncome = CType(MyBase.Tables("PLIncome"),PLIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLIncome) Is Nothing) Then
                Me.tablePLIncome.InitVars
            End If
        End If
        Me.tablePopdview1 = CType(MyBase.Tables("Popdview1"),Popdview1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePopdview1) Is Nothing) Then
                Me.tablePopdview1.InitVars
            End If
        End If
        Me.tablePview = CType(MyBase.Tables("Pview"),PviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePview) Is Nothing) Then
                Me.tablePview.InitVars
            End If
        End If
        Me.tableSEreport = CType(MyBase.Tables("SEreport"),SEreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEreport) Is Nothing) Then
                Me.tableSEreport.InitVars
            End If
        End If
        Me.tableTretviewreport = CType(MyBase.Tables("Tretviewreport"),TretviewreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTretviewreport) Is Nothing) Then
                Me.tableTretviewreport.InitVars
            End If
        End If
        Me.tableTrialBalance = CType(MyBase.Tables("TrialBalance"),TrialBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrialBalance) Is Nothing) Then
                Me.tableTrialBalance.InitVars
            End If
        End If
        Me.tableView1 = CType(MyBase.Tables("View1"),View1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableView1) Is Nothing) Then
                Me.tableView1.InitVars
            End If
        End If
        Me.tableViewMRN = CType(MyBase.Tables("ViewMRN"),ViewMRNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewMRN) Is Nothing) Then
                Me.tableViewMRN.InitVars
            End If
        End If
        Me.tablePC = CType(MyBase.Tables("PC"),PCDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePC) Is Nothing) Then
                Me.tablePC.InitVars
            End If
        End If
        Me.tableMC = CType(MyBase.Tables("MC"),MCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMC) Is Nothing) Then
                Me.tableMC.InitVars
            End If
        End If
        Me.tableLC = CType(MyBase.Tables("LC"),LCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLC) Is Nothing) Then
                Me.tableLC.InitVars
            End If
        End If
        Me.tableDC = CType(MyBase.Tables("DC"),DCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDC) Is Nothing) Then
                Me.tableDC.InitVars
            End If
        End If
        Me.tableOPDDis = CType(MyBase.Tables("OPDDis"),OPDDisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPDDis) Is Nothing) Then
                Me.tableOPDDis.InitVars
            End If
        End If
        Me.tableAllRoundnote = CType(MyBase.Tables("AllRoundnote"),AllRoundnoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllRoundnote) Is Nothing) Then
                Me.tableAllRoundnote.InitVars
            End If
        End If
        Me.tableAllTretviewrpt = CType(MyBase.Tables("AllTretviewrpt"),AllTretviewrptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllTretviewrpt) Is Nothing) Then
                Me.tableAllTretviewrpt.InitVars
            End If
        End If
        Me.tableAdmitReportviewforprint = CType(MyBase.Tables("AdmitReportviewforprint"),AdmitReportviewforprintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdmitReportviewforprint) Is Nothing) Then
                Me.tableAdmitReportviewforprint.InitVars
            End If
        End If
        Me.relationFK_Admit_OPDDB = Me.Relations("FK_Admit_OPDDB")
        Me.relationFK_Adrugtreat_AtreatDB = Me.Relations("FK_Adrugtreat_AtreatDB")
        Me.relationFK_Appointment_Abook = Me.Relations("FK_Appointment_Abook")
        Me.relationFK_Appointment_DocDB = Me.Relations("FK_Appointment_DocDB")
        Me.relationFK_AtreatDB_Admit = Me.Relations("FK_AtreatDB_Admit")
        Me.relationFK_Bed_Ward = Me.Relations("FK_Bed_Ward")
        Me.relationFK_DeathCertificate_OPDDB = Me.Relations("FK_DeathCertificate_OPDDB")
        Me.relationFK_Discharge_Admit = Me.Relations("FK_Discharge_Admit")
        Me.relationFK_DocDB_Ledgers = Me.Relations("FK_DocDB_Ledgers")
        Me.relationFK_DrugsTreatDB_TreatDB = Me.Relations("FK_DrugsTreatDB_TreatDB")
        Me.relationFK_EmployeeDB_Ledgers = Me.Relations("FK_EmployeeDB_Ledgers")
        Me.relationFK_FDDrugHead_FDrugCategary = Me.Relations("FK_FDDrugHead_FDrugCategary")
        Me.relationFK_FDTDrugType_DTypes = Me.Relations("FK_FDTDrugType_DTypes")
        Me.relationFK_FDTDrugType_FDDrugHead = Me.Relations("FK_FDTDrugType_FDDrugHead")
        Me.relationFK_FTdesign_FHdesign = Me.Relations("FK_FTdesign_FHdesign")
        Me.relationFK_GExamDB_OPDDB = Me.Relations("FK_GExamDB_OPDDB")
        Me.relationFK_InvItems_Invoice = Me.Relations("FK_InvItems_Invoice")
        Me.relationFK_InvItems_InvoiceAbillparticular = Me.Relations("FK_InvItems_InvoiceAbillparticular")
        Me.relationFK_InvLAB_OPDDB = Me.Relations("FK_InvLAB_OPDDB")
        Me.relationFK_Invoice_Transactions1 = Me.Relations("FK_Invoice_Transactions1")
        Me.relationFK_Labparticulars_InvLAB = Me.Relations("FK_Labparticulars_InvLAB")
        Me.relationFK_LeavCertificate_OPDDB = Me.Relations("FK_LeavCertificate_OPDDB")
        Me.relationFK_LedgerGroups_AccNature = Me.Relations("FK_LedgerGroups_AccNature")
        Me.relationFK_LedgerGroups_LedgerGroups = Me.Relations("FK_LedgerGroups_LedgerGroups")
        Me.relationFK_Ledgers_LedgerGroups = Me.Relations("FK_Ledgers_LedgerGroups")
        Me.relationFK_LoginHistory_Users = Me.Relations("FK_LoginHistory_Users")
        Me.relationFK_MedCertificate_OPDDB = Me.Relations("FK_MedCertificate_OPDDB")
        Me.relationFK_OPDDB_DocDB = Me.Relations("FK_OPDDB_DocDB")
        Me.relationFK_OPDDB_MedicalRecord = Me.Relations("FK_OPDDB_MedicalRecord")
        Me.relationFK_OPDDB_PatientDB = Me.Relations("FK_OPDDB_PatientDB")
        Me.relationFK_Particular_PHistoryDB = Me.Relations("FK_Particular_PHistoryDB")
        Me.relationFK_PatientDB_Ledgers = Me.Relations("FK_PatientDB_Ledgers")
        Me.relationFK_PHistoryDB_OPDDB2 = Me.Relations("FK_PHistoryDB_OPDDB2")
        Me.relationFK_RefLetter_OPDDB = Me.Relations("FK_RefLetter_OPDDB")
        Me.relationFK_SEHistoryDB_OPDDB = Me.Relations("FK_SEHistoryDB_OPDDB")
        Me.relationFK_SEParticular_SEHistoryDB = Me.Relations("FK_SEParticular_SEHistoryDB")
        Me.relationFK_TransactionDetails_Ledgers = Me.Relations("FK_TransactionDetails_Ledgers")
        Me.relationFK_TransactionDetails_Transactions = Me.Relations("FK_TransactionDetails_Transactions")
        Me.relationFK_TreatDB_OPDDB = Me.Relations("FK_TreatDB_OPDDB")
        Me.relationFK_UserPermissions_Users = Me.Relations("FK_UserPermissions_Users")
    End Sub
    
End Class
