Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DischargeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischarge.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'Discharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischarge.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitRow() As AdmitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Discharge_Admit")),AdmitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Discharge_Admit"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBPNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.BPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBPNull()
            Me(Me.tableDischarge.BPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableDischarge.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatduringAddNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.TreatduringAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatduringAddNull()
            Me(Me.tableDischarge.TreatduringAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFundascopyNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.FundascopyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFundascopyNull()
            Me(Me.tableDischarge.FundascopyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodgroupNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.BloodgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodgroupNull()
            Me(Me.tableDischarge.BloodgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.HBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBNull()
            Me(Me.tableDischarge.HBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCVNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.PCVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCVNull()
            Me(Me.tableDischarge.PCVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESRNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ESRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESRNull()
            Me(Me.tableDischarge.ESRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWBCNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.WBCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWBCNull()
            Me(Me.tableDischarge.WBCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiffNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.DiffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiffNull()
            Me(Me.tableDischarge.DiffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNull()
            Me(Me.tableDischarge.PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLNull()
            Me(Me.tableDischarge.LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNull()
            Me(Me.tableDischarge.MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableDischarge.EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENull()
            Me(Me.tableDischarge.EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUrineNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.UrineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUrineNull()
            Me(Me.tableDischarge.UrineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStoolNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.StoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStoolNull()
            Me(Me.tableDischarge.StoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSputamNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.SputamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSputamNull()
            Me(Me.tableDischarge.SputamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUreaNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.UreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUreaNull()
            Me(Me.tableDischarge.UreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreatinnieNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.CreatinnieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreatinnieNull()
            Me(Me.tableDischarge.CreatinnieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarFNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.SugarFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarFNull()
            Me(Me.tableDischarge.SugarFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarPPNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.SugarPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarPPNull()
            Me(Me.tableDischarge.SugarPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholestNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.CholestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholestNull()
            Me(Me.tableDischarge.CholestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLipidNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.LipidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLipidNull()
            Me(Me.tableDischarge.LipidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainTNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ProtainTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainTNull()
            Me(Me.tableDischarge.ProtainTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainANull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ProtainAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainANull()
            Me(Me.tableDischarge.ProtainAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainGNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ProtainGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainGNull()
            Me(Me.tableDischarge.ProtainGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESFNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ESFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESFNull()
            Me(Me.tableDischarge.ESFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBacteriologyNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.BacteriologyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBacteriologyNull()
            Me(Me.tableDischarge.BacteriologyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRediologyNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.RediologyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRediologyNull()
            Me(Me.tableDischarge.RediologyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECGNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.ECGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECGNull()
            Me(Me.tableDischarge.ECGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatmentdischargeNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.TreatmentdischargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatmentdischargeNull()
            Me(Me.tableDischarge.TreatmentdischargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialinvestigationNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.SpecialinvestigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialinvestigationNull()
            Me(Me.tableDischarge.SpecialinvestigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLetterRefDocNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.LetterRefDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLetterRefDocNull()
            Me(Me.tableDischarge.LetterRefDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableDischarge.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableDischarge.AgeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocDB As DocDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocDB = CType(Me.Table,DocDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctID() As Integer
            Get
                Return CType(Me(Me.tableDocDB.DoctIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocDB.DoctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocName() As String
            Get
                Return CType(Me(Me.tableDocDB.DocNameColumn),String)
            End Get
            Set
                Me(Me.tableDocDB.DocNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.BODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOD' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.BODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonep() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.PhonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonep' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.PhonepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonea() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.PhoneaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonea' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.PhoneaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As Integer
            Get
                Return CType(Me(Me.tableDocDB.TypeColumn),Integer)
            End Get
            Set
                Me(Me.tableDocDB.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.JobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Education() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.EducationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Education' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.EducationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caddress' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccity' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cstate' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Czip() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Czip' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccountry' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cphonep() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CphonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cphonep' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CphonepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cphonea() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CphoneaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cphonea' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CphoneaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cweb() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CwebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cweb' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CwebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cemail() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocDB.CemailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cemail' in table 'DocDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocDB.CemailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
