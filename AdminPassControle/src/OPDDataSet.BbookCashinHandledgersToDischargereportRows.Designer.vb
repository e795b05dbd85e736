Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BbookCashinHandledgersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBbookCashinHandledgers.LedGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedGroupID' in table 'BbookCashinHandledgers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBbookCashinHandledgers.LedGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBbookCashinHandledgers.Expr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'BbookCashinHandledgers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBbookCashinHandledgers.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBbookCashinHandledgers.Expr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'BbookCashinHandledgers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBbookCashinHandledgers.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedgerNameNull() As Boolean
            Return Me.IsNull(Me.tableBbookCashinHandledgers.LedgerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedgerNameNull()
            Me(Me.tableBbookCashinHandledgers.LedgerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableBbookCashinHandledgers.LedGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedGroupIDNull()
            Me(Me.tableBbookCashinHandledgers.LedGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableBbookCashinHandledgers.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableBbookCashinHandledgers.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableBbookCashinHandledgers.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableBbookCashinHandledgers.Expr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CRRoundnoteRow
        Inherits Global.System.Data.DataRow
        
        Private tableCRRoundnote As CRRoundnoteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCRRoundnote = CType(Me.Table,CRRoundnoteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableCRRoundnote.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCRRoundnote.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATreatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.ATreatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATreatID' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.ATreatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drvisit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.DrvisitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drvisit' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.DrvisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.EdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edate' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property symptom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.symptomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'symptom' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.symptomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Examination() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.ExaminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Examination' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.ExaminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gnadvace() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.GnadvaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gnadvace' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.GnadvaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessment() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.AssessmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessment' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.AssessmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planning() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.PlanningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Planning' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.PlanningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Atreat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.AtreatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Atreat' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.AtreatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DurgName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.DurgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurgName' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.DurgNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.DrugTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugType' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.DrugTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dose() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.DoseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dose' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.DoseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableCRRoundnote.InstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instructions' in table 'CRRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCRRoundnote.InstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATreatIDNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.ATreatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATreatIDNull()
            Me(Me.tableCRRoundnote.ATreatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrvisitNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.DrvisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrvisitNull()
            Me(Me.tableCRRoundnote.DrvisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEdateNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.EdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEdateNull()
            Me(Me.tableCRRoundnote.EdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssymptomNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.symptomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsymptomNull()
            Me(Me.tableCRRoundnote.symptomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExaminationNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.ExaminationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExaminationNull()
            Me(Me.tableCRRoundnote.ExaminationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGnadvaceNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.GnadvaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGnadvaceNull()
            Me(Me.tableCRRoundnote.GnadvaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessmentNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.AssessmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessmentNull()
            Me(Me.tableCRRoundnote.AssessmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlanningNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.PlanningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlanningNull()
            Me(Me.tableCRRoundnote.PlanningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableCRRoundnote.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAtreatNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.AtreatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAtreatNull()
            Me(Me.tableCRRoundnote.AtreatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurgNameNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.DurgNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurgNameNull()
            Me(Me.tableCRRoundnote.DurgNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugTypeNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.DrugTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugTypeNull()
            Me(Me.tableCRRoundnote.DrugTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoseNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.DoseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoseNull()
            Me(Me.tableCRRoundnote.DoseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableCRRoundnote.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableCRRoundnote.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstructionsNull() As Boolean
            Return Me.IsNull(Me.tableCRRoundnote.InstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstructionsNull()
            Me(Me.tableCRRoundnote.InstructionsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DischargereportRow
        Inherits Global.System.Data.DataRow
        
        Private tableDischargereport As DischargereportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDischargereport = CType(Me.Table,DischargereportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DischargeID() As Integer
            Get
                Return CType(Me(Me.tableDischargereport.DischargeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDischargereport.DischargeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableDischargereport.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableDischargereport.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtime() As String
            Get
                Return CType(Me(Me.tableDischargereport.dtimeColumn),String)
            End Get
            Set
                Me(Me.tableDischargereport.dtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableDischargereport.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDischargereport.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dignosis() As String
            Get
                Return CType(Me(Me.tableDischargereport.DignosisColumn),String)
            End Get
            Set
                Me(Me.tableDischargereport.DignosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatduringAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.TreatduringAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatduringAdd' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.TreatduringAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fundascopy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.FundascopyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fundascopy' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.FundascopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bloodgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.BloodgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloodgroup' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.BloodgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.HBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HB' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.HBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.PCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCV' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.PCVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ESRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESR' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ESRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WBC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.WBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBC' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.WBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.DiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.DiffColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
