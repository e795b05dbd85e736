Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableLedgers.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinCodeNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.PinCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinCodeNull()
            Me(Me.tableLedgers.PinCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_PNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.Phone_PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_PNull()
            Me(Me.tableLedgers.Phone_PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhone_ANull() As Boolean
            Return Me.IsNull(Me.tableLedgers.Phone_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhone_ANull()
            Me(Me.tableLedgers.Phone_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableLedgers.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableLedgers.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableLedgers.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.ContactPersonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPersonNull()
            Me(Me.tableLedgers.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankAccountNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.BankAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankAccountNull()
            Me(Me.tableLedgers.BankAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNameNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.BranchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNameNull()
            Me(Me.tableLedgers.BranchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSRCodeNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.BSRCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSRCodeNull()
            Me(Me.tableLedgers.BSRCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPANNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.PANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPANNull()
            Me(Me.tableLedgers.PANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.TINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINNull()
            Me(Me.tableLedgers.TINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableLedgers.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreDefinedNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.PreDefinedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreDefinedNull()
            Me(Me.tableLedgers.PreDefinedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableLedgers.LastModifiedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableLedgers.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocDBRows() As DocDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_DocDB_Ledgers")),DocDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployeeDBRows() As EmployeeDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_EmployeeDB_Ledgers")),EmployeeDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPatientDBRows() As PatientDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_PatientDB_Ledgers")),PatientDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTransactionDetailsRows() As TransactionDetailsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TransactionDetails_Ledgers")),TransactionDetailsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoginHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoginHistory As LoginHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoginHistory = CType(Me.Table,LoginHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lhistory() As Integer
            Get
                Return CType(Me(Me.tableLoginHistory.LhistoryColumn),Integer)
            End Get
            Set
                Me(Me.tableLoginHistory.LhistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Integer
            Get
                Return CType(Me(Me.tableLoginHistory.UserIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLoginHistory.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LDate() As Date
            Get
                Return CType(Me(Me.tableLoginHistory.LDateColumn),Date)
            End Get
            Set
                Me(Me.tableLoginHistory.LDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Louttime() As Date
            Get
                Return CType(Me(Me.tableLoginHistory.LouttimeColumn),Date)
            End Get
            Set
                Me(Me.tableLoginHistory.LouttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsersRow() As UsersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LoginHistory_Users")),UsersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LoginHistory_Users"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedCertificateRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedCertificate As MedCertificateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedCertificate = CType(Me.Table,MedCertificateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CerID() As Integer
            Get
                Return CType(Me(Me.tableMedCertificate.CerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMedCertificate.CerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableMedCertificate.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMedCertificate.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IllnessDetails() As String
            Get
                Return CType(Me(Me.tableMedCertificate.IllnessDetailsColumn),String)
            End Get
            Set
                Me(Me.tableMedCertificate.IllnessDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedCertificate.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'MedCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedCertificate.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableMedCertificate.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableMedCertificate.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableMedCertificate.TimeColumn),String)
            End Get
            Set
                Me(Me.tableMedCertificate.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MedCertificate_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MedCertificate_OPDDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableMedCertificate.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableMedCertificate.TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedicalRecordRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicalRecord As MedicalRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicalRecord = CType(Me.Table,MedicalRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNR() As Integer
            Get
                Return CType(Me(Me.tableMedicalRecord.MNRColumn),Integer)
            End Get
            Set
                Me(Me.tableMedicalRecord.MNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableMedicalRecord.DateColumn),Date)
            End Get
            Set
                Me(Me.tableMedicalRecord.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableMedicalRecord.TimeColumn),String)
            End Get
            Set
                Me(Me.tableMedicalRecord.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatID() As Integer
            Get
                Return CType(Me(Me.tableMedicalRecord.PatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMedicalRecord.PatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicalRecord.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'MedicalRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicalRecord.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableMedicalRecord.StatusColumn),String)
            End Get
            Set
                Me(Me.tableMedicalRecord.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Return CType(Me(Me.tableMedicalRecord.PNameColumn),String)
            End Get
            Set
                Me(Me.tableMedicalRecord.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableMedicalRecord.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkNull()
            Me(Me.tableMedicalRecord.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOPDDBRows() As OPDDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OPDDB_MedicalRecord")),OPDDBRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OPDDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPDDB As OPDDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPDDB = CType(Me.Table,OPDDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableOPDDB.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOPDDB.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Return CType(Me(Me.tableOPDDB.PatientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOPDDB.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctID() As Integer
            Get
                Return CType(Me(Me.tableOPDDB.DoctIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOPDDB.DoctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Details() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPDDB.DetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Details' in table 'OPDDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPDDB.DetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableOPDDB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableOPDDB.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Etime() As String
            Get
                Return CType(Me(Me.tableOPDDB.EtimeColumn),String)
            End Get
            Set
                Me(Me.tableOPDDB.EtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MRNID() As Integer
            Get
                Return CType(Me(Me.tableOPDDB.MRNIDColumn),Integer)
            End Get
            Set
                Me(Me.tableOPDDB.MRNIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocDBRow() As DocDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OPDDB_DocDB")),DocDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OPDDB_DocDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicalRecordRow() As MedicalRecordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OPDDB_MedicalRecord")),MedicalRecordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OPDDB_MedicalRecord"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientDBRow() As PatientDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OPDDB_PatientDB")),PatientDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OPDDB_PatientDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailsNull() As Boolean
            Return Me.IsNull(Me.tableOPDDB.DetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailsNull()
            Me(Me.tableOPDDB.DetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAdmitRows() As AdmitRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Admit_OPDDB")),AdmitRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDeathCertificateRows() As DeathCertificateRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_DeathCertificate_OPDDB")),DeathCertificateRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetGExamDBRows() As GExamDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_GExamDB_OPDDB")),GExamDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvLABRows() As InvLABRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InvLAB_OPDDB")),InvLABRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLeavCertificateRows() As LeavCertificateRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_LeavCertificate_OPDDB")),LeavCertificateRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMedCertificateRows() As MedCertificateRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MedCertificate_OPDDB")),MedCertificateRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPHistoryDBRows() As PHistoryDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_PHistoryDB_OPDDB2")),PHistoryDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRefLetterRows() As RefLetterRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_RefLetter_OPDDB")),RefLetterRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSEHistoryDBRows() As SEHistoryDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_SEHistoryDB_OPDDB")),SEHistoryDBRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTreatDBRows() As TreatDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TreatDB_OPDDB")),TreatDBRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ParticularRow
        Inherits Global.System.Data.DataRow
        
        Private tableParticular As ParticularDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticular = CType(Me.Table,ParticularDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParticularID() As Integer
            Get
                Return CType(Me(Me.tableParticular.ParticularIDColumn),Integer)
            End Get
            Set
                Me(Me.tableParticular.ParticularIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHistoryID() As Integer
            Get
                Return CType(Me(Me.tableParticular.PHistoryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableParticular.PHistoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heading() As String
            Get
                Return CType(Me(Me.tableParticular.HeadingColumn),String)
            End Get
            Set
                Me(Me.tableParticular.HeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableParticular.TitleColumn),String)
            End Get
            Set
                Me(Me.tableParticular.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Des() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticular.DesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des' in table 'Particular' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticular.DesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHistoryDBRow() As PHistoryDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Particular_PHistoryDB")),PHistoryDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Particular_PHistoryDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesNull() As Boolean
            Return Me.IsNull(Me.tableParticular.DesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesNull()
            Me(Me.tableParticular.DesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PatientDBRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatientDB As PatientDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePatientDB = CType(Me.Table,PatientDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Integer
            Get
                Return CType(Me(Me.tablePatientDB.PatientIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePatientDB.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Return CType(Me(Me.tablePatientDB.PNameColumn),String)
            End Get
            Set
                Me(Me.tablePatientDB.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.BODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOD' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.BODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.TitleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
