Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub APviewRowChangeEventHandler(ByVal sender As Object, ByVal e As APviewRowChangeEvent)
    
    Public Delegate Sub AbookRowChangeEventHandler(ByVal sender As Object, ByVal e As AbookRowChangeEvent)
    
    Public Delegate Sub AccNatureRowChangeEventHandler(ByVal sender As Object, ByVal e As AccNatureRowChangeEvent)
    
    Public Delegate Sub AdmitCr_DrRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitCr_DrRowChangeEvent)
    
    Public Delegate Sub AdmitRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitRowChangeEvent)
    
    Public Delegate Sub AdmitviewRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitviewRowChangeEvent)
    
    Public Delegate Sub AdmitviewforbillingRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitviewforbillingRowChangeEvent)
    
    Public Delegate Sub AdrugtreatRowChangeEventHandler(ByVal sender As Object, ByVal e As AdrugtreatRowChangeEvent)
    
    Public Delegate Sub AppointmentRowChangeEventHandler(ByVal sender As Object, ByVal e As AppointmentRowChangeEvent)
    
    Public Delegate Sub AppointmentViewRowChangeEventHandler(ByVal sender As Object, ByVal e As AppointmentViewRowChangeEvent)
    
    Public Delegate Sub AtreatDBRowChangeEventHandler(ByVal sender As Object, ByVal e As AtreatDBRowChangeEvent)
    
    Public Delegate Sub AtreatviewsRowChangeEventHandler(ByVal sender As Object, ByVal e As AtreatviewsRowChangeEvent)
    
    Public Delegate Sub BalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As BalanceRowChangeEvent)
    
    Public Delegate Sub BalsheetAssetRowChangeEventHandler(ByVal sender As Object, ByVal e As BalsheetAssetRowChangeEvent)
    
    Public Delegate Sub BalsheetLiabilityRowChangeEventHandler(ByVal sender As Object, ByVal e As BalsheetLiabilityRowChangeEvent)
    
    Public Delegate Sub BanBookBankAccsRowChangeEventHandler(ByVal sender As Object, ByVal e As BanBookBankAccsRowChangeEvent)
    
    Public Delegate Sub BbookCashinHandledgersRowChangeEventHandler(ByVal sender As Object, ByVal e As BbookCashinHandledgersRowChangeEvent)
    
    Public Delegate Sub BedRowChangeEventHandler(ByVal sender As Object, ByVal e As BedRowChangeEvent)
    
    Public Delegate Sub CRRoundnoteRowChangeEventHandler(ByVal sender As Object, ByVal e As CRRoundnoteRowChangeEvent)
    
    Public Delegate Sub ClinicInformtionRowChangeEventHandler(ByVal sender As Object, ByVal e As ClinicInformtionRowChangeEvent)
    
    Public Delegate Sub DTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As DTypesRowChangeEvent)
    
    Public Delegate Sub DeathCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As DeathCertificateRowChangeEvent)
    
    Public Delegate Sub DepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartmentRowChangeEvent)
    
    Public Delegate Sub DignosisMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As DignosisMasterRowChangeEvent)
    
    Public Delegate Sub DischargeRowChangeEventHandler(ByVal sender As Object, ByVal e As DischargeRowChangeEvent)
    
    Public Delegate Sub DischargereportRowChangeEventHandler(ByVal sender As Object, ByVal e As DischargereportRowChangeEvent)
    
    Public Delegate Sub DisviewRowChangeEventHandler(ByVal sender As Object, ByVal e As DisviewRowChangeEvent)
    
    Public Delegate Sub DocDBRowChangeEventHandler(ByVal sender As Object, ByVal e As DocDBRowChangeEvent)
    
    Public Delegate Sub DocviewRowChangeEventHandler(ByVal sender As Object, ByVal e As DocviewRowChangeEvent)
    
    Public Delegate Sub DrugsTreatDBRowChangeEventHandler(ByVal sender As Object, ByVal e As DrugsTreatDBRowChangeEvent)
    
    Public Delegate Sub EmployeeDBRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeeDBRowChangeEvent)
    
    Public Delegate Sub EmpviewRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpviewRowChangeEvent)
    
    Public Delegate Sub EnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As EnquiryRowChangeEvent)
    
    Public Delegate Sub FDDrugHeadRowChangeEventHandler(ByVal sender As Object, ByVal e As FDDrugHeadRowChangeEvent)
    
    Public Delegate Sub FDTDrugTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As FDTDrugTypeRowChangeEvent)
    
    Public Delegate Sub FDrugCategaryRowChangeEventHandler(ByVal sender As Object, ByVal e As FDrugCategaryRowChangeEvent)
    
    Public Delegate Sub FHdesignRowChangeEventHandler(ByVal sender As Object, ByVal e As FHdesignRowChangeEvent)
    
    Public Delegate Sub FTdesignRowChangeEventHandler(ByVal sender As Object, ByVal e As FTdesignRowChangeEvent)
    
    Public Delegate Sub GExamDBRowChangeEventHandler(ByVal sender As Object, ByVal e As GExamDBRowChangeEvent)
    
    Public Delegate Sub GroupHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GroupHistoryRowChangeEvent)
    
    Public Delegate Sub IDGeneratorRowChangeEventHandler(ByVal sender As Object, ByVal e As IDGeneratorRowChangeEvent)
    
    Public Delegate Sub InvItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As InvItemsRowChangeEvent)
    
    Public Delegate Sub InvLABRowChangeEventHandler(ByVal sender As Object, ByVal e As InvLABRowChangeEvent)
    
    Public Delegate Sub InvOPDParticularRowChangeEventHandler(ByVal sender As Object, ByVal e As InvOPDParticularRowChangeEvent)
    
    Public Delegate Sub InviceDocviewRowChangeEventHandler(ByVal sender As Object, ByVal e As InviceDocviewRowChangeEvent)
    
    Public Delegate Sub InvoiceAbillparticularRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceAbillparticularRowChangeEvent)
    
    Public Delegate Sub InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRowChangeEvent)
    
    Public Delegate Sub JobtitleRowChangeEventHandler(ByVal sender As Object, ByVal e As JobtitleRowChangeEvent)
    
    Public Delegate Sub KeyRowChangeEventHandler(ByVal sender As Object, ByVal e As KeyRowChangeEvent)
    
    Public Delegate Sub LHviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LHviewRowChangeEvent)
    
    Public Delegate Sub LabTemplateRowChangeEventHandler(ByVal sender As Object, ByVal e As LabTemplateRowChangeEvent)
    
    Public Delegate Sub LabparticularsRowChangeEventHandler(ByVal sender As Object, ByVal e As LabparticularsRowChangeEvent)
    
    Public Delegate Sub LabtestreportRowChangeEventHandler(ByVal sender As Object, ByVal e As LabtestreportRowChangeEvent)
    
    Public Delegate Sub LeavCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As LeavCertificateRowChangeEvent)
    
    Public Delegate Sub LedBalRowChangeEventHandler(ByVal sender As Object, ByVal e As LedBalRowChangeEvent)
    
    Public Delegate Sub LedHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As LedHistoryRowChangeEvent)
    
    Public Delegate Sub LedgerGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerGroupsRowChangeEvent)
    
    Public Delegate Sub LedgerMonthwiseRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerMonthwiseRowChangeEvent)
    
    Public Delegate Sub LedgersRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgersRowChangeEvent)
    
    Public Delegate Sub LoginHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As LoginHistoryRowChangeEvent)
    
    Public Delegate Sub MedCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As MedCertificateRowChangeEvent)
    
    Public Delegate Sub MedicalRecordRowChangeEventHandler(ByVal sender As Object, ByVal e As MedicalRecordRowChangeEvent)
    
    Public Delegate Sub MonthwiseLeddisplayRowChangeEventHandler(ByVal sender As Object, ByVal e As MonthwiseLeddisplayRowChangeEvent)
    
    Public Delegate Sub OPDBillReportRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDBillReportRowChangeEvent)
    
    Public Delegate Sub OPDDBRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDDBRowChangeEvent)
    
    Public Delegate Sub OPDHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDHistoryRowChangeEvent)
    
    Public Delegate Sub OPD_Cr_DrRowChangeEventHandler(ByVal sender As Object, ByVal e As OPD_Cr_DrRowChangeEvent)
    
    Public Delegate Sub OPDbillingviewRowChangeEventHandler(ByVal sender As Object, ByVal e As OPDbillingviewRowChangeEvent)
    
    Public Delegate Sub OpdGEviewRowChangeEventHandler(ByVal sender As Object, ByVal e As OpdGEviewRowChangeEvent)
    
    Public Delegate Sub OpdSEviewRowChangeEventHandler(ByVal sender As Object, ByVal e As OpdSEviewRowChangeEvent)
    
    Public Delegate Sub PHistoryDBRowChangeEventHandler(ByVal sender As Object, ByVal e As PHistoryDBRowChangeEvent)
    
    Public Delegate Sub PLExpensesRowChangeEventHandler(ByVal sender As Object, ByVal e As PLExpensesRowChangeEvent)
    
    Public Delegate Sub PLIncomeRowChangeEventHandler(ByVal sender As Object, ByVal e As PLIncomeRowChangeEvent)
    
    Public Delegate Sub ParticularRowChangeEventHandler(ByVal sender As Object, ByVal e As ParticularRowChangeEvent)
    
    Public Delegate Sub PatientDBRowChangeEventHandler(ByVal sender As Object, ByVal e As PatientDBRowChangeEvent)
    
    Public Delegate Sub PdetailsreportviewRowChangeEventHandler(ByVal sender As Object, ByVal e As PdetailsreportviewRowChangeEvent)
    
    Public Delegate Sub Popdview1RowChangeEventHandler(ByVal sender As Object, ByVal e As Popdview1RowChangeEvent)
    
    Public Delegate Sub PviewRowChangeEventHandler(ByVal sender As Object, ByVal e As PviewRowChangeEvent)
    
    Public Delegate Sub RefLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As RefLetterRowChangeEvent)
    
    Public Delegate Sub SEHistoryDBRowChangeEventHandler(ByVal sender As Object, ByVal e As SEHistoryDBRowChangeEvent)
    
    Public Delegate Sub SEParticularRowChangeEventHandler(ByVal sender As Object, ByVal e As SEParticularRowChangeEvent)
    
    Public Delegate Sub SEreportRowChangeEventHandler(ByVal sender As Object, ByVal e As SEreportRowChangeEvent)
    
    Public Delegate Sub SettingARowChangeEventHandler(ByVal sender As Object, ByVal e As SettingARowChangeEvent)
    
    Public Delegate Sub TemplateRowChangeEventHandler(ByVal sender As Object, ByVal e As TemplateRowChangeEvent)
    
    Public Delegate Sub TransactionDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionDetailsRowChangeEvent)
    
    Public Delegate Sub TransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionsRowChangeEvent)
    
    Public Delegate Sub TreatDBRowChangeEventHandler(ByVal sender As Object, ByVal e As TreatDBRowChangeEvent)
    
    Public Delegate Sub TretviewreportRowChangeEventHandler(ByVal sender As Object, ByVal e As TretviewreportRowChangeEvent)
    
    Public Delegate Sub TrialBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As TrialBalanceRowChangeEvent)
    
    Public Delegate Sub UserFormsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserFormsRowChangeEvent)
    
    Public Delegate Sub UserPermissionsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserPermissionsRowChangeEvent)
    
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    Public Delegate Sub View1RowChangeEventHandler(ByVal sender As Object, ByVal e As View1RowChangeEvent)
    
    Public Delegate Sub ViewMRNRowChangeEventHandler(ByVal sender As Object, ByVal e As ViewMRNRowChangeEvent)
    
    Public Delegate Sub WardRowChangeEventHandler(ByVal sender As Object, ByVal e As WardRowChangeEvent)
    
    Public Delegate Sub abookviewRowChangeEventHandler(ByVal sender As Object, ByVal e As abookviewRowChangeEvent)
    
    Public Delegate Sub adviewfordischargeRowChangeEventHandler(ByVal sender As Object, ByVal e As adviewfordischargeRowChangeEvent)
    
    Public Delegate Sub adviewreportRowChangeEventHandler(ByVal sender As Object, ByVal e As adviewreportRowChangeEvent)
    
    Public Delegate Sub opdtreatmentviewRowChangeEventHandler(ByVal sender As Object, ByVal e As opdtreatmentviewRowChangeEvent)
    
    Public Delegate Sub opdtreatviewRowChangeEventHandler(ByVal sender As Object, ByVal e As opdtreatviewRowChangeEvent)
    
    Partial Public Class OpdSEviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As OpdSEviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As OpdSEviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class opdtreatmentviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As opdtreatmentviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As opdtreatmentviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As opdtreatmentviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class opdtreatviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As opdtreatviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As opdtreatviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As opdtreatviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PdetailsreportviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PdetailsreportviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PdetailsreportviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PdetailsreportviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PLExpensesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PLExpensesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PLExpensesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PLExpensesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PLIncomeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PLIncomeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PLIncomeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PLIncomeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Popdview1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Popdview1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Popdview1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Popdview1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SEreportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SEreportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SEreportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SEreportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TretviewreportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TretviewreportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TretviewreportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TretviewreportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TrialBalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TrialBalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As TrialBalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As TrialBalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class View1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As View1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As View1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As View1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ViewMRNRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ViewMRNRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ViewMRNRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ViewMRNRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
