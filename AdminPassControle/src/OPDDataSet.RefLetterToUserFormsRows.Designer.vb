Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RefLetterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientHistory() As String
            Get
                Return CType(Me(Me.tableRefLetter.PatientHistoryColumn),String)
            End Get
            Set
                Me(Me.tableRefLetter.PatientHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableRefLetter.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableRefLetter.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableRefLetter.TimeColumn),String)
            End Get
            Set
                Me(Me.tableRefLetter.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RefLetter_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RefLetter_OPDDB"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SEHistoryDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableSEHistoryDB As SEHistoryDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSEHistoryDB = CType(Me.Table,SEHistoryDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEHistoryDB() As Integer
            Get
                Return CType(Me(Me.tableSEHistoryDB.SEHistoryDBColumn),Integer)
            End Get
            Set
                Me(Me.tableSEHistoryDB.SEHistoryDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableSEHistoryDB.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSEHistoryDB.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Return CType(Me(Me.tableSEHistoryDB.NoteColumn),String)
            End Get
            Set
                Me(Me.tableSEHistoryDB.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableSEHistoryDB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableSEHistoryDB.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SEHistoryDB_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SEHistoryDB_OPDDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSEParticularRows() As SEParticularRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SEParticular_SEHistoryDB")),SEParticularRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SEParticularRow
        Inherits Global.System.Data.DataRow
        
        Private tableSEParticular As SEParticularDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSEParticular = CType(Me.Table,SEParticularDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEParticularID() As Integer
            Get
                Return CType(Me(Me.tableSEParticular.SEParticularIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSEParticular.SEParticularIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEHistoryDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSEParticular.SEHistoryDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEHistoryDB' in table 'SEParticular' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEParticular.SEHistoryDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heading() As String
            Get
                Return CType(Me(Me.tableSEParticular.HeadingColumn),String)
            End Get
            Set
                Me(Me.tableSEParticular.HeadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableSEParticular.TitleColumn),String)
            End Get
            Set
                Me(Me.tableSEParticular.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Des() As String
            Get
                Try 
                    Return CType(Me(Me.tableSEParticular.DesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des' in table 'SEParticular' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSEParticular.DesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEHistoryDBRow() As SEHistoryDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SEParticular_SEHistoryDB")),SEHistoryDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SEParticular_SEHistoryDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEHistoryDBNull() As Boolean
            Return Me.IsNull(Me.tableSEParticular.SEHistoryDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEHistoryDBNull()
            Me(Me.tableSEParticular.SEHistoryDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesNull() As Boolean
            Return Me.IsNull(Me.tableSEParticular.DesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesNull()
            Me(Me.tableSEParticular.DesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SettingARow
        Inherits Global.System.Data.DataRow
        
        Private tableSettingA As SettingADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettingA = CType(Me.Table,SettingADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property setID() As Integer
            Get
                Return CType(Me(Me.tableSettingA.setIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.setIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableSettingA.CityColumn),String)
            End Get
            Set
                Me(Me.tableSettingA.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableSettingA.StateColumn),String)
            End Get
            Set
                Me(Me.tableSettingA.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Return CType(Me(Me.tableSettingA.ZipColumn),String)
            End Get
            Set
                Me(Me.tableSettingA.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As Integer
            Get
                Return CType(Me(Me.tableSettingA.CountryColumn),Integer)
            End Get
            Set
                Me(Me.tableSettingA.CountryColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TemplateRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemplate As TemplateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemplate = CType(Me.Table,TemplateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemplateID() As Integer
            Get
                Return CType(Me(Me.tableTemplate.TemplateIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTemplate.TemplateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TemplateName() As String
            Get
                Return CType(Me(Me.tableTemplate.TemplateNameColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.TemplateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sym() As String
            Get
                Return CType(Me(Me.tableTemplate.symColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.symColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Examination() As String
            Get
                Return CType(Me(Me.tableTemplate.ExaminationColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.ExaminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gnadv() As String
            Get
                Return CType(Me(Me.tableTemplate.GnadvColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.GnadvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessment() As String
            Get
                Return CType(Me(Me.tableTemplate.AssessmentColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.AssessmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planning() As String
            Get
                Return CType(Me(Me.tableTemplate.PlanningColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.PlanningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dnote() As String
            Get
                Return CType(Me(Me.tableTemplate.DnoteColumn),String)
            End Get
            Set
                Me(Me.tableTemplate.DnoteColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransactionDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionDetails As TransactionDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionDetails = CType(Me.Table,TransactionDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDetID() As Integer
            Get
                Return CType(Me(Me.tableTransactionDetails.TransDetIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransactionDetails.TransDetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetails.TransIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransID' in table 'TransactionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetails.TransIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranType() As String
            Get
                Return CType(Me(Me.tableTransactionDetails.TranTypeColumn),String)
            End Get
            Set
                Me(Me.tableTransactionDetails.TranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedgerID() As Integer
            Get
                Return CType(Me(Me.tableTransactionDetails.LedgerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransactionDetails.LedgerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DR() As Decimal
            Get
                Return CType(Me(Me.tableTransactionDetails.DRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTransactionDetails.DRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CR() As Decimal
            Get
                Return CType(Me(Me.tableTransactionDetails.CRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTransactionDetails.CRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionDetails.LastModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifiedDate' in table 'TransactionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionDetails.LastModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedgersRow() As LedgersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TransactionDetails_Ledgers")),LedgersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TransactionDetails_Ledgers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionsRow() As TransactionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TransactionDetails_Transactions")),TransactionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TransactionDetails_Transactions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransIDNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetails.TransIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransIDNull()
            Me(Me.tableTransactionDetails.TransIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactionDetails.LastModifiedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableTransactionDetails.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TransactionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactions As TransactionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactions = CType(Me.Table,TransactionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransID() As Integer
            Get
                Return CType(Me(Me.tableTransactions.TransIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransactions.TransIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.DocNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocNo' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.DocNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VouType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.VouTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VouType' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.VouTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChequeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.ChequeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequeNo' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.ChequeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChequeDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.ChequeDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChequeDate' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.ChequeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactions.LastModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifiedDate' in table 'Transactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactions.LastModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.DocNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocNoNull()
            Me(Me.tableTransactions.DocNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableTransactions.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVouTypeNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.VouTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVouTypeNull()
            Me(Me.tableTransactions.VouTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChequeNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.ChequeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChequeNoNull()
            Me(Me.tableTransactions.ChequeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChequeDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.ChequeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChequeDateNull()
            Me(Me.tableTransactions.ChequeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableTransactions.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactions.LastModifiedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableTransactions.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvoiceRows() As InvoiceRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Invoice_Transactions1")),InvoiceRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTransactionDetailsRows() As TransactionDetailsRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TransactionDetails_Transactions")),TransactionDetailsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TreatDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableTreatDB As TreatDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTreatDB = CType(Me.Table,TreatDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatID() As Integer
            Get
                Return CType(Me(Me.tableTreatDB.TreatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTreatDB.TreatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableTreatDB.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTreatDB.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableTreatDB.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'TreatDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTreatDB.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableTreatDB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableTreatDB.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dignosis() As String
            Get
                Return CType(Me(Me.tableTreatDB.DignosisColumn),String)
            End Get
            Set
                Me(Me.tableTreatDB.DignosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TreatDB_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TreatDB_OPDDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableTreatDB.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableTreatDB.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDrugsTreatDBRows() As DrugsTreatDBRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DrugsTreatDB_TreatDB")),DrugsTreatDBRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UserFormsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserForms As UserFormsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserForms = CType(Me.Table,UserFormsDataTable)
        End Sub
        
    End Class
    
End Class
