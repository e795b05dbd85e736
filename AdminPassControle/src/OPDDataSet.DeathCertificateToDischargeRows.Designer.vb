Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeathCertificateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property attime() As String
            Get
                Return CType(Me(Me.tableDeathCertificate.attimeColumn),String)
            End Get
            Set
                Me(Me.tableDeathCertificate.attimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ondate() As Date
            Get
                Return CType(Me(Me.tableDeathCertificate.ondateColumn),Date)
            End Get
            Set
                Me(Me.tableDeathCertificate.ondateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeathCertificate.RegAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegA' in table 'DeathCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeathCertificate.RegAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeathCertificate.RegBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegB' in table 'DeathCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeathCertificate.RegBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeathCertificate.RegCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegC' in table 'DeathCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeathCertificate.RegCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableDeathCertificate.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableDeathCertificate.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableDeathCertificate.TimeColumn),String)
            End Get
            Set
                Me(Me.tableDeathCertificate.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DeathCertificate_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DeathCertificate_OPDDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegANull() As Boolean
            Return Me.IsNull(Me.tableDeathCertificate.RegAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegANull()
            Me(Me.tableDeathCertificate.RegAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegBNull() As Boolean
            Return Me.IsNull(Me.tableDeathCertificate.RegBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegBNull()
            Me(Me.tableDeathCertificate.RegBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegCNull() As Boolean
            Return Me.IsNull(Me.tableDeathCertificate.RegCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegCNull()
            Me(Me.tableDeathCertificate.RegCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DepartmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableDepartment As DepartmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartment = CType(Me.Table,DepartmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepID() As Integer
            Get
                Return CType(Me(Me.tableDepartment.DepIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDepartment.DepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.tableDepartment.DepartmentColumn),String)
            End Get
            Set
                Me(Me.tableDepartment.DepartmentColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DignosisMasterRow
        Inherits Global.System.Data.DataRow
        
        Private tableDignosisMaster As DignosisMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDignosisMaster = CType(Me.Table,DignosisMasterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DigID() As Integer
            Get
                Return CType(Me(Me.tableDignosisMaster.DigIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDignosisMaster.DigIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disnosis() As String
            Get
                Return CType(Me(Me.tableDignosisMaster.DisnosisColumn),String)
            End Get
            Set
                Me(Me.tableDignosisMaster.DisnosisColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DischargeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDischarge As DischargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDischarge = CType(Me.Table,DischargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DischargeID() As Integer
            Get
                Return CType(Me(Me.tableDischarge.DischargeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDischarge.DischargeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableDischarge.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableDischarge.DisDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtime() As String
            Get
                Return CType(Me(Me.tableDischarge.dtimeColumn),String)
            End Get
            Set
                Me(Me.tableDischarge.dtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableDischarge.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDischarge.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dignosis() As String
            Get
                Return CType(Me(Me.tableDischarge.DignosisColumn),String)
            End Get
            Set
                Me(Me.tableDischarge.DignosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.BPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.BPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreatduringAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.TreatduringAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TreatduringAdd' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.TreatduringAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fundascopy() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.FundascopyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fundascopy' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.FundascopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bloodgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.BloodgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloodgroup' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.BloodgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.HBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HB' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.HBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.PCVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCV' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.PCVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ESRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESR' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ESRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WBC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.WBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBC' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.WBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diff() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.DiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diff' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.DiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.PColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.MColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'Discharge' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Urine() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.UrineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Urine' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.UrineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stool() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.StoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stool' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.StoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sputam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.SputamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sputam' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.SputamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Urea() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.UreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Urea' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.UreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Creatinnie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.CreatinnieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creatinnie' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.CreatinnieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SugarF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.SugarFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SugarF' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.SugarFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SugarPP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.SugarPPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SugarPP' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.SugarPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cholest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.CholestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cholest' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.CholestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lipid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.LipidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lipid' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.LipidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ProtainTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainT' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ProtainTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ProtainAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainA' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ProtainAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ProtainGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainG' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ProtainGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ESFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESF' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ESFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bacteriology() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.BacteriologyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bacteriology' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.BacteriologyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rediology() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.RediologyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rediology' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.RediologyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.ECGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECG' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.ECGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatmentdischarge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.TreatmentdischargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Treatmentdischarge' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.TreatmentdischargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Specialinvestigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.SpecialinvestigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specialinvestigation' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.SpecialinvestigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LetterRefDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.LetterRefDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LetterRefDoc' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.LetterRefDocColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
