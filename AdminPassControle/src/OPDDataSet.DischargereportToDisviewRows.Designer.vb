Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DischargereportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.PColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'L' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.MColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.EColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E' in table 'Dischargereport' is DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Urine() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.UrineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Urine' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.UrineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stool() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.StoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stool' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.StoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sputam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.SputamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sputam' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.SputamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Urea() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.UreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Urea' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.UreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Creatinnie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.CreatinnieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creatinnie' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.CreatinnieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SugarF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.SugarFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SugarF' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.SugarFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SugarPP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.SugarPPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SugarPP' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.SugarPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cholest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.CholestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cholest' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.CholestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lipid() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.LipidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lipid' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.LipidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ProtainTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainT' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ProtainTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ProtainAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainA' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ProtainAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtainG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ProtainGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtainG' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ProtainGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ESFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESF' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ESFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bacteriology() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.BacteriologyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bacteriology' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.BacteriologyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rediology() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.RediologyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rediology' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.RediologyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.ECGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECG' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.ECGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatmentdischarge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.TreatmentdischargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Treatmentdischarge' in table 'Dischargereport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.TreatmentdischargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Specialinvestigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.SpecialinvestigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Specialinvestigation' in table 'Dischargereport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.SpecialinvestigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LetterRefDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.LetterRefDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LetterRefDoc' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.LetterRefDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableDischargereport.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'Dischargereport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDischargereport.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBPNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.BPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBPNull()
            Me(Me.tableDischargereport.BPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableDischargereport.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatduringAddNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.TreatduringAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatduringAddNull()
            Me(Me.tableDischargereport.TreatduringAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFundascopyNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.FundascopyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFundascopyNull()
            Me(Me.tableDischargereport.FundascopyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodgroupNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.BloodgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodgroupNull()
            Me(Me.tableDischargereport.BloodgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHBNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.HBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHBNull()
            Me(Me.tableDischargereport.HBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCVNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.PCVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCVNull()
            Me(Me.tableDischargereport.PCVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESRNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ESRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESRNull()
            Me(Me.tableDischargereport.ESRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWBCNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.WBCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWBCNull()
            Me(Me.tableDischargereport.WBCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiffNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.DiffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiffNull()
            Me(Me.tableDischargereport.DiffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.PColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNull()
            Me(Me.tableDischargereport.PColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLNull()
            Me(Me.tableDischargereport.LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNull()
            Me(Me.tableDischargereport.MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENull()
            Me(Me.tableDischargereport.EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUrineNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.UrineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUrineNull()
            Me(Me.tableDischargereport.UrineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStoolNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.StoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStoolNull()
            Me(Me.tableDischargereport.StoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSputamNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.SputamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSputamNull()
            Me(Me.tableDischargereport.SputamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUreaNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.UreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUreaNull()
            Me(Me.tableDischargereport.UreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreatinnieNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.CreatinnieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreatinnieNull()
            Me(Me.tableDischargereport.CreatinnieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarFNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.SugarFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarFNull()
            Me(Me.tableDischargereport.SugarFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarPPNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.SugarPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarPPNull()
            Me(Me.tableDischargereport.SugarPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholestNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.CholestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholestNull()
            Me(Me.tableDischargereport.CholestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLipidNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.LipidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLipidNull()
            Me(Me.tableDischargereport.LipidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainTNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ProtainTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainTNull()
            Me(Me.tableDischargereport.ProtainTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainANull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ProtainAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainANull()
            Me(Me.tableDischargereport.ProtainAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtainGNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ProtainGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtainGNull()
            Me(Me.tableDischargereport.ProtainGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESFNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ESFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESFNull()
            Me(Me.tableDischargereport.ESFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBacteriologyNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.BacteriologyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBacteriologyNull()
            Me(Me.tableDischargereport.BacteriologyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRediologyNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.RediologyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRediologyNull()
            Me(Me.tableDischargereport.RediologyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsECGNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.ECGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetECGNull()
            Me(Me.tableDischargereport.ECGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatmentdischargeNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.TreatmentdischargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatmentdischargeNull()
            Me(Me.tableDischargereport.TreatmentdischargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialinvestigationNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.SpecialinvestigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialinvestigationNull()
            Me(Me.tableDischargereport.SpecialinvestigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLetterRefDocNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.LetterRefDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLetterRefDocNull()
            Me(Me.tableDischargereport.LetterRefDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableDischargereport.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableDischargereport.AgeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DisviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableDisview As DisviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisview = CType(Me.Table,DisviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DischargeID() As Integer
            Get
                Return CType(Me(Me.tableDisview.DischargeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDisview.DischargeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDisview.AdmitIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmitID' in table 'Disview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisview.AdmitIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
