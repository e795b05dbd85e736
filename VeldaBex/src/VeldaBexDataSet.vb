' Strongly typed row classes for a DataSet: each nested class derives from DataRow and exposes one
' property per column of its table. Reads and writes go through the DataRow indexer, using the
' column objects of the typed table that each row caches when it is built. Getters cast the stored
' Object to the property's type. For many columns a DBNull makes that cast fail, and the getter
' rethrows the failure as a StrongTypingException; IsXNull and SetXNull companions let callers
' test for DBNull or store it. LedgersRow and OPDDBRow follow relations by their string names to
' child or parent rows, so those names must match the relations registered on the tables.
Option Strict Off
Option Explicit On

Partial Public Class VeldaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Follows the relation named Ledgers_DocDB from this row's table to the related child
        ''' rows. It returns an empty array, not Nothing, when no child row's key matches this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocDBRows() As DocDBRow()
            ' GetChildRows reads the Default version of each related row, so children with an open
            ' edit show their proposed values. CType then narrows the returned DataRow array to
            ' DocDBRow(), which works only if the array's runtime element type is DocDBRow or
            ' derives from it.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Ledgers_DocDB")),DocDBRow())
        End Function
        
        ''' <summary>
        ''' Same lookup as GetDocDBRows but through Ledgers_EmployeeDB. Because the relation is
        ''' named by a string, renaming it in the schema breaks this call at run time rather than at
        ''' compile time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEmployeeDBRows() As EmployeeDBRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Ledgers_EmployeeDB")),EmployeeDBRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ClinicInformtionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached once in the constructor so each column property
        ''' can index the row by a DataColumn object instead of looking the column up by name on
        ''' every access.
        ''' </summary>
        Private tableClinicInformtion As ClinicInformtionDataTable
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so rows are produced by the owning table's row
        ''' creation path rather than constructed by outside callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast raises InvalidCastException if the row's table is not a
            ' ClinicInformtionDataTable, so the column objects used below always come from the
            ' table that actually holds the row.
            Me.tableClinicInformtion = CType(Me.Table,ClinicInformtionDataTable)
        End Sub
        
        ''' <summary>
        ''' Read with no Try block: if the column holds DBNull, the Integer cast escapes as a plain
        ''' InvalidCastException, not the StrongTypingException that the guarded columns further
        ''' down raise. Callers can test first with DataRow.IsNull and SrNoColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrNo() As Integer
            Get
                Return CType(Me(Me.tableClinicInformtion.SrNoColumn),Integer)
            End Get
            Set
                ' Writing through the row indexer records the change in the row's versions and
                ' raises the table's column change events, so constraints and listeners apply
                ' exactly as they would for an untyped write.
                Me(Me.tableClinicInformtion.SrNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClinicName, Address, City, State, Pin and Phone are read the same unguarded way as SrNo,
        ''' so reading any of them assumes the row already has a value there.
        ''' </summary>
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
        
        ''' <summary>
        ''' First guarded read. Casting DBNull to String fails, and the Catch rewraps that failure
        ''' so the caller learns which column of which table was empty. Checking IsCountryNull first
        ''' avoids the exception altogether.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableClinicInformtion.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException carries the column and table names in its message and
                    ' keeps the original InvalidCastException as InnerException for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'ClinicInformtion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClinicInformtion.CountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pin and Phone sit between guarded columns but are read unguarded. The exception a caller
        ''' must catch therefore differs by property: InvalidCastException here,
        ''' StrongTypingException for Country or Fax.
        ''' </summary>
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
        
        ''' <summary>
        ''' Pan, Reg, Email and Website use the same guard as Country. Each is paired with
        ''' IsPanNull, IsRegNull, IsEmailNull or IsWebsiteNull and the matching Set method below.
        ''' </summary>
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
        
        ''' <summary>
        ''' Binary column read as Byte(). DBNull cannot become a Byte array, so the read is guarded.
        ''' A stored empty array is a real value, distinct from DBNull, and reads back without
        ''' error.
        ''' </summary>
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
        
        ''' <summary>
        ''' Date is a value type, so the getter cannot return Nothing-like emptiness for a missing
        ''' value. A DBNull is reported only through the exception or detected beforehand with
        ''' IsBooksBeginningNull; no default Date is substituted.
        ''' </summary>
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
        
        ''' <summary>
        ''' DataRow.IsNull checks the Default version for DBNull, so it reflects an unsaved
        ''' SetCountryNull immediately. Test it before reading Country to avoid the
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.CountryColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the DBNull.Value singleton. Storing it through the indexer clears the
        ''' column as an ordinary edit, with the same change tracking and events as a normal write.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns False for a stored empty Byte array because that is not DBNull. Callers that
        ''' treat an empty picture as absent must also check the array length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.ImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgNull()
            Me(Me.tableClinicInformtion.ImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetBooksBeginningNull below. These two are the way to test or clear this
        ''' date, since the Date-typed setter can only store an actual date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBooksBeginningNull() As Boolean
            Return Me.IsNull(Me.tableClinicInformtion.BooksBeginningColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading BooksBeginning throws StrongTypingException until a date is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBooksBeginningNull()
            Me(Me.tableClinicInformtion.BooksBeginningColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OPDDBRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached OPDDB table, set in the constructor. The column properties use it to index the
        ''' row by column object, while the parent lookups go through Me.Table's ParentRelations
        ''' instead.
        ''' </summary>
        Private tableOPDDB As OPDDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not an OPDDBDataTable, the cast raises InvalidCastException at
            ' construction, not later at the first property access.
            Me.tableOPDDB = CType(Me.Table,OPDDBDataTable)
        End Sub
        
        ''' <summary>
        ''' OPDID, PatientID and DoctID are unguarded Integer reads. A DBNull in any of them raises
        ''' InvalidCastException directly.
        ''' </summary>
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
        
        ''' <summary>
        ''' Details is the only guarded column in OPDDBRow, with IsDetailsNull and SetDetailsNull
        ''' below as its null helpers.
        ''' </summary>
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
        
        ''' <summary>
        ''' Unguarded Date read: a DBNull here raises InvalidCastException. Because the property is
        ''' typed Date, its setter cannot clear the column; only a DBNull written through the
        ''' indexer can.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableOPDDB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableOPDDB.EdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The time is kept as text, apart from the date in Edate. Nothing in this row parses or
        ''' checks its format, so callers that compare or sort times must handle that themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Etime() As String
            Get
                Return CType(Me(Me.tableOPDDB.EtimeColumn),String)
            End Get
            Set
                Me(Me.tableOPDDB.EtimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent lookup through the relation named FK_OPDDB_PatientDB. GetParentRow matches this
        ''' row's foreign key values against the parent table's key and returns Nothing when no
        ''' parent row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientDBRow() As PatientDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OPDDB_PatientDB")),PatientDBRow)
            End Get
            Set
                ' SetParentRow copies the given parent's key values into this row's child columns
                ' for that relation, so assigning a patient edits this row's stored key. The
                ' parent must belong to the relation's parent table.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OPDDB_PatientDB"))
            End Set
        End Property
        
        ''' <summary>
        ''' Same lookup and assignment as PatientDBRow, but through FK_OPDDB_DocDB. The relation is
        ''' looked up by name on every get or set, so a missing relation is noticed only at run
        ''' time.
        ''' </summary>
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
        Public Function IsDetailsNull() As Boolean
            Return Me.IsNull(Me.tableOPDDB.DetailsColumn)
        End Function
        
        ''' <summary>
        ''' Clears Details by storing DBNull. A later Details read then throws StrongTypingException
        ''' until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailsNull()
            Me(Me.tableOPDDB.DetailsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PatientDBRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the row's table as a PatientDBDataTable, so the cast runs once per row
            ' instead of once per property access.
            Me.tablePatientDB = CType(Me.Table,PatientDBDataTable)
        End Sub
        
        ''' <summary>
        ''' PatientID and PName are the two unguarded columns of PatientDBRow. Every property from
        ''' BOD onward wraps a DBNull cast failure in StrongTypingException.
        ''' </summary>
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
        
        ''' <summary>
        ''' BOD is held as a String, not a Date, so whatever text the caller assigns is stored as
        ''' given. No date parsing or range check happens in this row.
        ''' </summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Phonep and Phonea are separate optional text columns with the same guard. An empty
        ''' string is a value and reads back normally, unlike DBNull, which throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonep() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.PhonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonep' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.PhonepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonea() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.PhoneaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonea' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.PhoneaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is used exactly as the column is named. Both DipartmentColumn and the
        ''' exception message use the same spelling, so renaming only the property would leave the
        ''' column unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dipartment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.DipartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dipartment' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.DipartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.JobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CompanyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Caddress, Ccity, Cstate, Czip, Ccountry and Cphonep form a second set of address fields,
        ''' each in its own column. Setting one never changes the Address, City, State, Zip, Country
        ''' or Phonep value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caddress' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccity() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccity' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cstate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cstate' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Czip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CzipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Czip' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CzipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ccountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccountry' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CcountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column of the row. To test any PatientDB column for DBNull before reading it, call
        ''' DataRow.IsNull with the matching column, such as CphonepColumn; this avoids the
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cphonep() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDB.CphonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cphonep' in table 'PatientDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDB.CphonepColumn) = value
            End Set
        End Property
    End Class
End Class
