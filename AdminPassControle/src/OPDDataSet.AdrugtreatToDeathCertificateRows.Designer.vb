Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdrugtreatRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdrugtreat As AdrugtreatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdrugtreat.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'Adrugtreat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdrugtreat.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdrugtreat.DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'Adrugtreat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdrugtreat.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdrugtreat.InstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instructions' in table 'Adrugtreat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdrugtreat.InstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AtreatDBRow() As AtreatDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Adrugtreat_AtreatDB")),AtreatDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Adrugtreat_AtreatDB"))
            End set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATreatIDNull() As Boolean
            Return Me.IsNull(Me.tableAdrugtreat.ATreatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATreatIDNull()
            Me(Me.tableAdrugtreat.ATreatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoseNull() As Boolean
            Return Me.IsNull(Me.tableAdrugtreat.DoseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoseNull()
            Me(Me.tableAdrugtreat.DoseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableAdrugtreat.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableAdrugtreat.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableAdrugtreat.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableAdrugtreat.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstructionsNull() As Boolean
            Return Me.IsNull(Me.tableAdrugtreat.InstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstructionsNull()
            Me(Me.tableAdrugtreat.InstructionsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AppointmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableAppointment As AppointmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAppointment = CType(Me.Table,AppointmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppointmentID() As Integer
            Get
                Return CType(Me(Me.tableAppointment.AppointmentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointment.AppointmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppDate() As Date
            Get
                Return CType(Me(Me.tableAppointment.AppDateColumn),Date)
            End Get
            Set
                Me(Me.tableAppointment.AppDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbookID() As Integer
            Get
                Return CType(Me(Me.tableAppointment.AbookIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointment.AbookIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctID() As Integer
            Get
                Return CType(Me(Me.tableAppointment.DoctIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointment.DoctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableAppointment.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableAppointment.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Venue() As String
            Get
                Return CType(Me(Me.tableAppointment.VenueColumn),String)
            End Get
            Set
                Me(Me.tableAppointment.VenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableAppointment.TimeColumn),String)
            End Get
            Set
                Me(Me.tableAppointment.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableAppointment.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableAppointment.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AbookRow() As AbookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Appointment_Abook")),AbookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Appointment_Abook"))
            End set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocDBRow() As DocDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Appointment_DocDB")),DocDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Appointment_DocDB"))
            End set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AtreatDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableAtreatDB As AtreatDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAtreatDB = CType(Me.Table,AtreatDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATreatID() As Integer
            Get
                Return CType(Me(Me.tableAtreatDB.ATreatIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAtreatDB.ATreatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableAtreatDB.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAtreatDB.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtreatDB.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'AtreatDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtreatDB.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableAtreatDB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableAtreatDB.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property symptom() As String
            Get
                Return CType(Me(Me.tableAtreatDB.symptomColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.symptomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Examination() As String
            Get
                Return CType(Me(Me.tableAtreatDB.ExaminationColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.ExaminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gnadvace() As String
            Get
                Return CType(Me(Me.tableAtreatDB.GnadvaceColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.GnadvaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessment() As String
            Get
                Return CType(Me(Me.tableAtreatDB.AssessmentColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.AssessmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planning() As String
            Get
                Return CType(Me(Me.tableAtreatDB.PlanningColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.PlanningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drvisit() As String
            Get
                Return CType(Me(Me.tableAtreatDB.DrvisitColumn),String)
            End Get
            Set
                Me(Me.tableAtreatDB.DrvisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitRow() As AdmitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AtreatDB_Admit")),AdmitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AtreatDB_Admit"))
            End set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAtreatDB.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAtreatDB.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAdrugtreatRows() As AdrugtreatRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Adrugtreat_AtreatDB")),AdrugtreatRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BedRow
        Inherits Global.System.Data.DataRow
        
        Private tableBed As BedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBed = CType(Me.Table,BedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedID() As Integer
            Get
                Return CType(Me(Me.tableBed.BedIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBed.BedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WardID() As Integer
            Get
                Return CType(Me(Me.tableBed.WardIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBed.WardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedName() As String
            Get
                Return CType(Me(Me.tableBed.BedNameColumn),String)
            End Get
            Set
                Me(Me.tableBed.BedNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Detail() As String
            Get
                Try 
                    Return CType(Me(Me.tableBed.DetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detail' in table 'Bed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBed.DetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableBed.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableBed.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableBed.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Bed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBed.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBed.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Bed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBed.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WardRow() As WardRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Bed_Ward")),WardRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Bed_Ward"))
            End set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailNull() As Boolean
            Return Me.IsNull(Me.tableBed.DetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailNull()
            Me(Me.tableBed.DetailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableBed.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableBed.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableBed.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableBed.IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClinicInformtionRow
        Inherits Global.System.Data.DataRow
        
        Private tableClinicInformtion As ClinicInformtionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClinicInformtion = CType(Me.Table,ClinicInformtionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrNo() As Integer
            Get
                Return CType(Me(Me.tableClinicInformtion.SrNoColumn),Integer)
            End Get
            Set
                Me(Me.tableClinicInformtion.SrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClinicName() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.ClinicNameColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.ClinicNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.AddressColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.CityColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.StateColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.PinColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.PinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableClinicInformtion.PhoneColumn),String)
            End Get
            Set
                Me(Me.tableClinicInformtion.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pan() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.PanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pan' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.PanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reg() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.RegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reg' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Img() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.ImgColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Img' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.ImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BooksBeginning() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.BooksBeginningColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BooksBeginning' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.BooksBeginningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableClinicInformtion.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableClinicInformtion.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.PanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanNull()
            Me(Me.tableClinicInformtion.PanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegNull()
            Me(Me.tableClinicInformtion.RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableClinicInformtion.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebsiteNull()
            Me(Me.tableClinicInformtion.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.ImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgNull()
            Me(Me.tableClinicInformtion.ImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBooksBeginningNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.BooksBeginningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBooksBeginningNull()
            Me(Me.tableClinicInformtion.BooksBeginningColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DeathCertificateRow
        Inherits Global.System.Data.DataRow
        
        Private tableDeathCertificate As DeathCertificateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeathCertificate = CType(Me.Table,DeathCertificateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CerID() As Integer
            Get
                Return CType(Me(Me.tableDeathCertificate.CerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeathCertificate.CerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableDeathCertificate.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDeathCertificate.OPDIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
