Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeeDBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.JobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Education() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.EducationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Education' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.EducationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.HdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hdate' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.HdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.SalaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.SalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.OTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hworks() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.HworksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hworks' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.HworksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.imageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.imageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entrydate() As Date
            Get
                Return CType(Me(Me.tableEmployeeDB.EntrydateColumn),Date)
            End Get
            Set
                Me(Me.tableEmployeeDB.EntrydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedgerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeeDB.LedgerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LedgerID' in table 'EmployeeDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeeDB.LedgerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedgersRow() As LedgersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EmployeeDB_Ledgers")),LedgersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EmployeeDB_Ledgers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBODNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.BODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBODNull()
            Me(Me.tableEmployeeDB.BODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableEmployeeDB.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableEmployeeDB.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableEmployeeDB.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableEmployeeDB.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableEmployeeDB.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tableEmployeeDB.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableEmployeeDB.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhonepNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.PhonepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhonepNull()
            Me(Me.tableEmployeeDB.PhonepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.PhoneaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneaNull()
            Me(Me.tableEmployeeDB.PhoneaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableEmployeeDB.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableEmployeeDB.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.JobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNull()
            Me(Me.tableEmployeeDB.JobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEducationNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.EducationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEducationNull()
            Me(Me.tableEmployeeDB.EducationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.HdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdateNull()
            Me(Me.tableEmployeeDB.HdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.SalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryNull()
            Me(Me.tableEmployeeDB.SalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tableEmployeeDB.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHworksNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.HworksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHworksNull()
            Me(Me.tableEmployeeDB.HworksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableEmployeeDB.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimageNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.imageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimageNull()
            Me(Me.tableEmployeeDB.imageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedgerIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployeeDB.LedgerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedgerIDNull()
            Me(Me.tableEmployeeDB.LedgerIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EnquiryRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnquiry As EnquiryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnquiry = CType(Me.Table,EnquiryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnquiryID() As Integer
            Get
                Return CType(Me(Me.tableEnquiry.EnquiryIDColumn),Integer)
            End Get
            Set
                Me(Me.tableEnquiry.EnquiryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableEnquiry.DateColumn),Date)
            End Get
            Set
                Me(Me.tableEnquiry.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableEnquiry.TimeColumn),String)
            End Get
            Set
                Me(Me.tableEnquiry.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EName() As String
            Get
                Return CType(Me(Me.tableEnquiry.ENameColumn),String)
            End Get
            Set
                Me(Me.tableEnquiry.ENameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableEnquiry.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableEnquiry.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableEnquiry.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableEnquiry.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnquiry.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'Enquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnquiry.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableEnquiry.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableEnquiry.ContactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FDDrugHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableFDDrugHead As FDDrugHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFDDrugHead = CType(Me.Table,FDDrugHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugID() As Integer
            Get
                Return CType(Me(Me.tableFDDrugHead.DrugIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDDrugHead.DrugIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugName() As String
            Get
                Return CType(Me(Me.tableFDDrugHead.DrugNameColumn),String)
            End Get
            Set
                Me(Me.tableFDDrugHead.DrugNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MfgName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDDrugHead.MfgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MfgName' in table 'FDDrugHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDDrugHead.MfgNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatID() As Integer
            Get
                Return CType(Me(Me.tableFDDrugHead.CatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDDrugHead.CatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FDrugCategaryRow() As FDrugCategaryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FDDrugHead_FDrugCategary")),FDrugCategaryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FDDrugHead_FDrugCategary"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfgNameNull() As Boolean
            Return Me.IsNull(Me.tableFDDrugHead.MfgNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfgNameNull()
            Me(Me.tableFDDrugHead.MfgNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFDTDrugTypeRows() As FDTDrugTypeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_FDTDrugType_FDDrugHead")),FDTDrugTypeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FDrugCategaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableFDrugCategary As FDrugCategaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFDrugCategary = CType(Me.Table,FDrugCategaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatID() As Integer
            Get
                Return CType(Me(Me.tableFDrugCategary.CatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDrugCategary.CatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Categary() As String
            Get
                Return CType(Me(Me.tableFDrugCategary.CategaryColumn),String)
            End Get
            Set
                Me(Me.tableFDrugCategary.CategaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFDDrugHeadRows() As FDDrugHeadRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_FDDrugHead_FDrugCategary")),FDDrugHeadRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FDTDrugTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableFDTDrugType As FDTDrugTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFDTDrugType = CType(Me.Table,FDTDrugTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugID() As Integer
            Get
                Return CType(Me(Me.tableFDTDrugType.DrugIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDTDrugType.DrugIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugTypeID() As Integer
            Get
                Return CType(Me(Me.tableFDTDrugType.DrugTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDTDrugType.DrugTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugName() As String
            Get
                Return CType(Me(Me.tableFDTDrugType.DrugNameColumn),String)
            End Get
            Set
                Me(Me.tableFDTDrugType.DrugNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dose() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDTDrugType.DoseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dose' in table 'FDTDrugType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDTDrugType.DoseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDTDrugType.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'FDTDrugType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDTDrugType.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDTDrugType.DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'FDTDrugType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDTDrugType.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDTDrugType.InstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instruction' in table 'FDTDrugType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDTDrugType.InstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableFDTDrugType.DrugDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugDescription' in table 'FDTDrugType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFDTDrugType.DrugDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtypeID() As Integer
            Get
                Return CType(Me(Me.tableFDTDrugType.DtypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFDTDrugType.DtypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTypesRow() As DTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FDTDrugType_DTypes")),DTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FDTDrugType_DTypes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FDDrugHeadRow() As FDDrugHeadRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FDTDrugType_FDDrugHead")),FDDrugHeadRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FDTDrugType_FDDrugHead"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoseNull() As Boolean
            Return Me.IsNull(Me.tableFDTDrugType.DoseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoseNull()
            Me(Me.tableFDTDrugType.DoseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableFDTDrugType.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableFDTDrugType.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableFDTDrugType.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableFDTDrugType.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstructionNull() As Boolean
            Return Me.IsNull(Me.tableFDTDrugType.InstructionColumn)
        End Function
        
    End Class
    
End Class
