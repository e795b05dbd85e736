Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MonthwiseLeddisplayRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCRNull()
            Me(Me.tableMonthwiseLeddisplay.CRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tableMonthwiseLeddisplay.Expr3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr3Null()
            Me(Me.tableMonthwiseLeddisplay.Expr3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMnNull() As Boolean
            Return Me.IsNull(Me.tableMonthwiseLeddisplay.MnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMnNull()
            Me(Me.tableMonthwiseLeddisplay.MnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVALNull() As Boolean
            Return Me.IsNull(Me.tableMonthwiseLeddisplay.VALColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVALNull()
            Me(Me.tableMonthwiseLeddisplay.VALColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableMonthwiseLeddisplay.TransDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTransDateNull()
            Me(Me.tableMonthwiseLeddisplay.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OPD_Cr_DrRow
        Inherits Global.System.Data.DataRow

        Private tableOPD_Cr_Dr As OPD_Cr_DrDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPD_Cr_Dr = CType(Me.Table, OPD_Cr_DrDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableOPD_Cr_Dr.OPDIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPD_Cr_Dr.OPDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPD_Cr_Dr.PNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'OPD_Cr_Dr' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPD_Cr_Dr.PNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DocName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPD_Cr_Dr.DocNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocName' in table 'OPD_Cr_Dr' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPD_Cr_Dr.DocNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableOPD_Cr_Dr.EdateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOPD_Cr_Dr.EdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LedgerID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOPD_Cr_Dr.LedgerIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedgerID' in table 'OPD_Cr_Dr' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPD_Cr_Dr.LedgerIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPD_Cr_Dr.Expr1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'OPD_Cr_Dr' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPD_Cr_Dr.Expr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPD_Cr_Dr.Expr2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'OPD_Cr_Dr' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPD_Cr_Dr.Expr2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableOPD_Cr_Dr.PNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPNameNull()
            Me(Me.tableOPD_Cr_Dr.PNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDocNameNull() As Boolean
            Return Me.IsNull(Me.tableOPD_Cr_Dr.DocNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDocNameNull()
            Me(Me.tableOPD_Cr_Dr.DocNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLedgerIDNull() As Boolean
            Return Me.IsNull(Me.tableOPD_Cr_Dr.LedgerIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLedgerIDNull()
            Me(Me.tableOPD_Cr_Dr.LedgerIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableOPD_Cr_Dr.Expr1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr1Null()
            Me(Me.tableOPD_Cr_Dr.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableOPD_Cr_Dr.Expr2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr2Null()
            Me(Me.tableOPD_Cr_Dr.Expr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OPDbillingviewRow
        Inherits Global.System.Data.DataRow

        Private tableOPDbillingview As OPDbillingviewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPDbillingview = CType(Me.Table, OPDbillingviewDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableOPDbillingview.OPDIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDbillingview.OPDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PatientID() As Integer
            Get
                Return CType(Me(Me.tableOPDbillingview.PatientIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDbillingview.PatientIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPDbillingview.PNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'OPDbillingview' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPDbillingview.PNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LedgerID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOPDbillingview.LedgerIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedgerID' in table 'OPDbillingview' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDbillingview.LedgerIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableOPDbillingview.PNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPNameNull()
            Me(Me.tableOPDbillingview.PNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLedgerIDNull() As Boolean
            Return Me.IsNull(Me.tableOPDbillingview.LedgerIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLedgerIDNull()
            Me(Me.tableOPDbillingview.LedgerIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OPDBillReportRow
        Inherits Global.System.Data.DataRow

        Private tableOPDBillReport As OPDBillReportDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPDBillReport = CType(Me.Table, OPDBillReportDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InvoiceID() As Integer
            Get
                Return CType(Me(Me.tableOPDBillReport.InvoiceIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDBillReport.InvoiceIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LastModifiedDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.LastModifiedDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifiedDate' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOPDBillReport.LastModifiedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LedID() As Integer
            Get
                Return CType(Me(Me.tableOPDBillReport.LedIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDBillReport.LedIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.PNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPDBillReport.PNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableOPDBillReport.AmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.AmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Discount() As Decimal
            Get
                Return CType(Me(Me.tableOPDBillReport.DiscountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.DiscountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tableOPDBillReport.TaxColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.TaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Other() As Decimal
            Get
                Return CType(Me(Me.tableOPDBillReport.OtherColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.OtherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DIS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.DISColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIS' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.DISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.TAmtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAmt' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.TAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Final() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.FinalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Final' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.FinalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPDID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.OPDIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPDID' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDBillReport.OPDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InvAmt() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableOPDBillReport.InvAmtColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvAmt' in table 'OPDBillReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableOPDBillReport.InvAmtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.LastModifiedDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableOPDBillReport.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.PNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPNameNull()
            Me(Me.tableOPDBillReport.PNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDISNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.DISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDISNull()
            Me(Me.tableOPDBillReport.DISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTAmtNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.TAmtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTAmtNull()
            Me(Me.tableOPDBillReport.TAmtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFinalNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.FinalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFinalNull()
            Me(Me.tableOPDBillReport.FinalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOPDIDNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.OPDIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOPDIDNull()
            Me(Me.tableOPDBillReport.OPDIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInvAmtNull() As Boolean
            Return Me.IsNull(Me.tableOPDBillReport.InvAmtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInvAmtNull()
            Me(Me.tableOPDBillReport.InvAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OpdGEviewRow
        Inherits Global.System.Data.DataRow

        Private tableOpdGEview As OpdGEviewDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpdGEview = CType(Me.Table, OpdGEviewDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableOpdGEview.OPDIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOpdGEview.OPDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GEID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOpdGEview.GEIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GEID' in table 'OpdGEview' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOpdGEview.GEIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property VisitDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOpdGEview.VisitDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'OpdGEview' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOpdGEview.VisitDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGEIDNull() As Boolean
            Return Me.IsNull(Me.tableOpdGEview.GEIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGEIDNull()
            Me(Me.tableOpdGEview.GEIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableOpdGEview.VisitDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVisitDateNull()
            Me(Me.tableOpdGEview.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class OPDHistoryRow
        Inherits Global.System.Data.DataRow

        Private tableOPDHistory As OPDHistoryDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPDHistory = CType(Me.Table, OPDHistoryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableOPDHistory.OPDIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDHistory.OPDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Title() As String
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPDHistory.TitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.PNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPDHistory.PNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DocName() As String
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.DocNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocName' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOPDHistory.DocNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PHistoryID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.PHistoryIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHistoryID' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOPDHistory.PHistoryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Edate() As Date
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.EdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edate' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableOPDHistory.EdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property image() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableOPDHistory.imageColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image' in table 'OPDHistory' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableOPDHistory.imageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableOPDHistory.TitleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTitleNull()
            Me(Me.tableOPDHistory.TitleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableOPDHistory.PNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPNameNull()
            Me(Me.tableOPDHistory.PNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
