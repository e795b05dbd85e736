' Wraps the rows of an OPD DataSet's Abook, AccNature, Admit and Adrugtreat tables in typed
' classes, so callers read and write columns as .NET-typed properties instead of indexing a
' DataRow by object. Each accessor goes through the row's default indexer using a DataColumn
' object taken from the row's typed table reference, which the constructor caches from Me.Table.
' Reads cast the stored object with CType; for columns guarded by Try, a DBNull cell's
' InvalidCastException is rethrown as a StrongTypingException, and paired IsXNull/SetXNull methods
' let callers test or clear a cell first. Related rows are reached by relation name through
' GetChildRows, GetParentRow and SetParentRow. Option Strict Off permits implicit narrowing in the
' file, though each read here still casts explicitly.
Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AbookRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this and every marked accessor below.
        ''' The getter indexes the row with the DataColumn object instead of a name string, so no
        ''' name lookup happens on each read. When the cell holds DBNull, CType to String raises
        ''' InvalidCastException, which is rethrown as a StrongTypingException naming the column and
        ''' table, with the original as its inner exception. Example: if the Phonep cell is DBNull,
        ''' IsPhonepNull() returns True and reading Phonep throws, so callers test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonep() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.PhonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Passing e as the inner exception keeps the original cast failure and its
                    ' stack trace available to whoever catches the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonep' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer lets the table apply the column's type
                ' conversion and constraints and raise its column-change events; a row in the
                ' Unchanged state becomes Modified.
                Me(Me.tableAbook.PhonepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as Phonep: a DBNull cell surfaces as StrongTypingException, so check
        ''' IsPhoneaNull() before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonea() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.PhoneaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonea' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.PhoneaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Web is a plain String cell; the getter does no format check, so whatever text was stored
        ''' comes back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.WebColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Email is stored and returned as free text; nothing here validates its shape, and a
        ''' DBNull cell throws StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name Dipartment matches the column name and the messages exactly; renaming
        ''' one without the others breaks the typed table's column lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dipartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.DipartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dipartment' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.DipartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.JobColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Company follows the guarded pattern; a caller that must tolerate missing values should
        ''' pair it with IsCompanyNull().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CompanyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The C-prefixed properties from here to Cemail read their own columns, separate from
        ''' Address, City and the rest, so clearing one group leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caddress' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccity' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cstate' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CstateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Czip is kept as String, so leading zeros and letters in postal codes survive a round
        ''' trip.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Czip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Czip' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccountry' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CcountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cphonep and Cphonea are separate columns from Phonep and Phonea; each has its own null
        ''' test and clear method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cphonep() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CphonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cphonep' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CphonepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cphonea() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CphoneaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cphonea' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CphoneaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cweb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CwebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cweb' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CwebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cemail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.CemailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cemail' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.CemailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Note follows the same DBNull guard; an empty string is a real value here and does not
        ''' make IsNoteNull() return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAbook.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.NoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The image cell holds a Byte array. Only DBNull triggers the StrongTypingException; a
        ''' cell holding a zero-length array reads back as an empty array without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property image() As Byte()
            Get
                Try 
                    ' CType to Byte() does not convert: it succeeds only when the stored object
                    ' already is a Byte array.
                    Return CType(Me(Me.tableAbook.imageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image' in table 'Abook' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAbook.imageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull on the column object. This method and the ones below come in Is/Set
        ''' pairs: the Set method writes DBNull so that the matching Is method then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBODNull() As Boolean
            Return Me.IsNull(Me.tableAbook.BODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBODNull()
            ' Convert.DBNull is the same value as DBNull.Value; writing Nothing's text form or an
            ' empty string instead would leave IsBODNull() returning False.
            Me(Me.tableAbook.BODColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Gender has a null test and clear method here, so a caller can blank it without knowing
        ''' its stored type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableAbook.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableAbook.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetTitleNull(), IsTitleNull() returns True until a non-null value is
        ''' assigned to the Title column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableAbook.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableAbook.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Address, City, State, Zip and Country each have their own Is/Set pair; clearing one does
        ''' not touch the C-prefixed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableAbook.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableAbook.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableAbook.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableAbook.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableAbook.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableAbook.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tableAbook.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableAbook.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Phonep to avoid the StrongTypingException its getter raises on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhonepNull() As Boolean
            Return Me.IsNull(Me.tableAbook.PhonepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhonepNull()
            ' Clearing goes through the same indexer as the setter, so the row is marked Modified
            ' and column-change events fire as for any write.
            Me(Me.tableAbook.PhonepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneaNull() As Boolean
            Return Me.IsNull(Me.tableAbook.PhoneaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneaNull()
            Me(Me.tableAbook.PhoneaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableAbook.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableAbook.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair with Email: True here means the Email getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableAbook.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableAbook.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses DipartmentColumn, matching the property's own spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDipartmentNull() As Boolean
            Return Me.IsNull(Me.tableAbook.DipartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDipartmentNull()
            Me(Me.tableAbook.DipartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNull() As Boolean
            Return Me.IsNull(Me.tableAbook.JobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNull()
            Me(Me.tableAbook.JobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNull()
            Me(Me.tableAbook.CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: a contact with only the home Address filled in returns False from
        ''' IsAddressNull() and True from IsCaddressNull().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaddressNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaddressNull()
            Me(Me.tableAbook.CaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcityNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CcityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcityNull()
            Me(Me.tableAbook.CcityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCstateNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCstateNull()
            Me(Me.tableAbook.CstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCzipNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CzipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCzipNull()
            Me(Me.tableAbook.CzipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcountryNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CcountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcountryNull()
            Me(Me.tableAbook.CcountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCphonepNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CphonepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCphonepNull()
            Me(Me.tableAbook.CphonepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCphoneaNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CphoneaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCphoneaNull()
            Me(Me.tableAbook.CphoneaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCwebNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CwebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCwebNull()
            Me(Me.tableAbook.CwebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemailNull() As Boolean
            Return Me.IsNull(Me.tableAbook.CemailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemailNull()
            Me(Me.tableAbook.CemailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAbook.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAbook.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull; a stored zero-length Byte array returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimageNull() As Boolean
            Return Me.IsNull(Me.tableAbook.imageColumn)
        End Function
        
        ''' <summary>
        ''' Removes the stored image by writing DBNull; afterwards reading image throws
        ''' StrongTypingException until a new array is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimageNull()
            Me(Me.tableAbook.imageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks up the relation by the name FK_Appointment_Abook in this table's ChildRelations
        ''' and returns the matching child rows. The name must equal the relation's registered name
        ''' exactly. CType on an array does not convert elements, so the cast succeeds only when the
        ''' returned array itself is an AppointmentRow array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAppointmentRows() As AppointmentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Appointment_Abook")),AppointmentRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccNatureRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once by the constructor; every accessor below
        ''' reads its column objects from it.
        ''' </summary>
        Private tableAccNature As AccNatureDataTable
        
        ''' <summary>
        ''' Friend with a DataRowBuilder parameter, so rows are created through the table's
        ''' row-creation path, not directly by callers. The CType throws InvalidCastException if the
        ''' row's table is not an AccNatureDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccNature = CType(Me.Table,AccNatureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatureID() As Integer
            Get
                ' No Try here: if the NatureID cell were DBNull, CType to Integer would raise a
                ' plain InvalidCastException that reaches the caller unwrapped. No IsNatureIDNull
                ' helper exists for it.
                Return CType(Me(Me.tableAccNature.NatureIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAccNature.NatureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatureName() As String
            Get
                ' NatureName is the guarded column in this row: a DBNull cell becomes
                ' StrongTypingException, and IsNatureNameNull() lets callers test first.
                Try 
                    Return CType(Me(Me.tableAccNature.NatureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatureName' in table 'AccNature' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccNature.NatureNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check before reading NatureName; True means the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNatureNameNull() As Boolean
            Return Me.IsNull(Me.tableAccNature.NatureNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNatureNameNull()
            ' Clears the name by writing DBNull; NatureID is left unchanged.
            Me(Me.tableAccNature.NatureNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows relation FK_LedgerGroups_AccNature from this nature row to its ledger groups.
        ''' The result is built from the rows currently in the DataSet, so ledger groups not yet
        ''' loaded into their table are not returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLedgerGroupsRows() As LedgerGroupsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_LedgerGroups_AccNature")),LedgerGroupsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmitRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for Admit rows, assigned in the constructor and used by every
        ''' property and relation call below.
        ''' </summary>
        Private tableAdmit As AdmitDataTable
        
        ''' <summary>
        ''' Same construction rule as AccNatureRow: only a DataRowBuilder path creates the row, and
        ''' the cast fails if Me.Table is not an AdmitDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdmit = CType(Me.Table,AdmitDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded Integer read: a DBNull AdmitID cell surfaces as a raw InvalidCastException,
        ''' not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableAdmit.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdmit.AdmitIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OPDID is read as Integer with no DBNull guard and no null helper in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableAdmit.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdmit.OPDIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BedID is held as String, not a number; this getter has no Try, so a DBNull cell throws
        ''' InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedID() As String
            Get
                Return CType(Me(Me.tableAdmit.BedIDColumn),String)
            End Get
            Set
                Me(Me.tableAdmit.BedIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date throws InvalidCastException on DBNull, the same as the other unguarded
        ''' getters in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitDate() As Date
            Get
                Return CType(Me(Me.tableAdmit.AdmitDateColumn),Date)
            End Get
            Set
                Me(Me.tableAdmit.AdmitDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Time is stored as a String apart from AdmitDate, so combining the two into one moment is
        ''' left to the caller's parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableAdmit.TimeColumn),String)
            End Get
            Set
                Me(Me.tableAdmit.TimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name Dignosis matches the column as it stands; like the other Admit text fields it
        ''' is read without a DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dignosis() As String
            Get
                Return CType(Me(Me.tableAdmit.DignosisColumn),String)
            End Get
            Set
                Me(Me.tableAdmit.DignosisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ward is free text; the getter does not check it against any list of wards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ward() As String
            Get
                Return CType(Me(Me.tableAdmit.WardColumn),String)
            End Get
            Set
                Me(Me.tableAdmit.WardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' wcharge is read as Decimal, so amounts keep exact decimal digits instead of binary
        ''' floating-point rounding; a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wcharge() As Decimal
            Get
                Return CType(Me(Me.tableAdmit.wchargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAdmit.wchargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Resolves the parent OPDDB row through the relation FK_Admit_OPDDB. GetParentRow returns
        ''' Nothing when no parent row in the DataSet matches this row's key values, so callers must
        ''' check for Nothing before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Admit_OPDDB")),OPDDBRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child columns of the
                ' relation, so assigning a parent changes those columns and marks the row
                ' Modified.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Admit_OPDDB"))
            End Set
        End Property
        
        ''' <summary>
        ''' Child treatment rows linked through FK_AtreatDB_Admit; only rows already in the DataSet
        ''' are returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAtreatDBRows() As AtreatDBRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_AtreatDB_Admit")),AtreatDBRow())
        End Function
        
        ''' <summary>
        ''' Discharge rows for this admission via FK_Discharge_Admit; an admission with none yields
        ''' an empty array, not Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDischargeRows() As DischargeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Discharge_Admit")),DischargeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AdrugtreatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed Adrugtreat table from Me.Table; the cast throws InvalidCastException if
        ''' the row belongs to another table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdrugtreat = CType(Me.Table,AdrugtreatDataTable)
        End Sub
        
        ''' <summary>
        ''' Atreat has no DBNull guard, unlike ATreatID right below, which differs from it only in
        ''' letter case; a DBNull cell here throws a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Atreat() As Integer
            Get
                Return CType(Me(Me.tableAdrugtreat.AtreatColumn),Integer)
            End Get
            Set
                Me(Me.tableAdrugtreat.AtreatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer read: a DBNull ATreatID cell is reported as StrongTypingException naming
        ''' 'ATreatID' in 'Adrugtreat', with the cast error as the inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATreatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAdrugtreat.ATreatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATreatID' in table 'Adrugtreat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdrugtreat.ATreatIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DurgName keeps the column's spelling as it stands; its getter has no Try, so a DBNull
        ''' cell raises InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DurgName() As String
            Get
                Return CType(Me(Me.tableAdrugtreat.DurgNameColumn),String)
            End Get
            Set
                Me(Me.tableAdrugtreat.DurgNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DrugType is read unguarded, the same as DurgName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugType() As String
            Get
                Return CType(Me(Me.tableAdrugtreat.DrugTypeColumn),String)
            End Get
            Set
                Me(Me.tableAdrugtreat.DrugTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dose is guarded: a DBNull cell throws StrongTypingException naming the column, and any
        ''' text, including an empty string, reads back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dose() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdrugtreat.DoseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dose' in table 'Adrugtreat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdrugtreat.DoseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
