' Typed row classes for the OPDDataSet tables, each turning the untyped DataRow indexer into
' named, typed properties that read and write one column of its own table. Every row class keeps
' its typed owner table in a private field, and each property and Is...Null/Set...Null member
' reaches its DataColumn through that field. Columns that may hold DBNull have a Try/Catch getter
' and an Is...Null/Set...Null pair, so callers must test Is...Null before reading. Links between
' tables go through DataRelations looked up by name: parent properties call
' GetParentRow/SetParentRow and Get...Rows methods call GetChildRows. Through these, InvLAB sits
' under OPDDB and over Labparticulars, Invoice sits under Transactions, LeavCertificate sits under
' OPDDB, and InvItems rows hang under both Invoice and InvoiceAbillparticular.
Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvLABRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Converts the Note cell to String. A DBNull cell makes that conversion throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' its inner exception. For example, after SetNoteNull, IsNoteNull returns True and reading
        ''' Note throws instead of returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvLAB.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'InvLAB' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any write, including this one, turns an Unchanged row into Modified, so the
                ' change is picked up when the data set's changes are next collected.
                Me(Me.tableInvLAB.NoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull guard as Note, for a Date. A row whose Tdate was cleared with SetTdateNull
        ''' throws StrongTypingException here, so check IsTdateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvLAB.TdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tdate' in table 'InvLAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvLAB.TdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Edate is read without a DBNull guard, so a DBNull cell surfaces as the plain
        ''' InvalidCastException from the Date conversion rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Return CType(Me(Me.tableInvLAB.EdateColumn),Date)
            End Get
            Set
                Me(Me.tableInvLAB.EdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the relation named FK_InvLAB_OPDDB up to the parent OPDDB row. The getter
        ''' returns Nothing when this row's key columns for that relation are DBNull or match no
        ''' parent. The setter copies the parent's key into this row's relation columns, and
        ''' assigning Nothing sets those columns to DBNull. Because the relation is found by its
        ''' name on every call, that name must stay in step with the relation defined on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InvLAB_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InvLAB_OPDDB"))
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the Address cell of the row's current version holds DBNull. This is
        ''' the only null test offered for that column in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableInvLAB.AddressColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Writing it marks the cell as null,
        ''' and like any write it moves an Unchanged row to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableInvLAB.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the Pin cell of the current row version is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tableInvLAB.PinColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Pin. This is the way to clear the column, since DBNull is the value
        ''' IsPinNull looks for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNull()
            Me(Me.tableInvLAB.PinColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the Phone cell of the current row version is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableInvLAB.PhoneColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Phone, after which IsPhoneNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableInvLAB.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard to call before reading Note, whose getter throws on DBNull instead of returning a
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableInvLAB.NoteColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading Note throws StrongTypingException until a String is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableInvLAB.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard to call before reading Tdate. A DateTime has no null value of its own, so this is
        ''' the only way to tell an empty cell apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTdateNull() As Boolean
            Return Me.IsNull(Me.tableInvLAB.TdateColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading Tdate throws StrongTypingException until a Date is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTdateNull()
            Me(Me.tableInvLAB.TdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the Labparticulars rows linked to this row through FK_Labparticulars_InvLAB. A
        ''' row with no children yields an empty array, not Nothing. LabparticularsRow.InvLABRow
        ''' walks the same relation the other way, so setting a child's InvLABRow to this row makes
        ''' that child appear here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLabparticularsRows() As LabparticularsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Labparticulars_InvLAB")),LabparticularsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table, cast once in the constructor. Every accessor below takes its
        ''' DataColumn from this field instead of casting Me.Table on each call.
        ''' </summary>
        Private tableInvoice As InvoiceDataTable
        
        ''' <summary>
        ''' Rows are built by ADO.NET when the table creates a row, which supplies the
        ''' DataRowBuilder. The cast throws InvalidCastException if the row's table is not an
        ''' InvoiceDataTable, so the field is always set for a constructed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoice = CType(Me.Table,InvoiceDataTable)
        End Sub
        
        ''' <summary>
        ''' Read without a DBNull guard: a DBNull cell makes the Integer conversion throw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceID() As Integer
            Get
                Return CType(Me(Me.tableInvoice.InvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoice.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransID() As Integer
            Get
                Return CType(Me(Me.tableInvoice.TransIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoice.TransIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference may be DBNull. The getter turns the conversion failure into
        ''' StrongTypingException, so test IsReferenceNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.ReferenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastModifiedDate may be DBNull. Reading an empty cell throws StrongTypingException,
        ''' whereas IsLastModifiedDateNull returns True for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoice.LastModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifiedDate' in table 'Invoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoice.LastModifiedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax, Discount, Amount and Other are read as Decimal with no DBNull guard. The setters
        ''' store each value as given, and nothing in this class computes one of them from the
        ''' others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tableInvoice.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoice.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Return CType(Me(Me.tableInvoice.DiscountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoice.DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is read and written directly. For example, setting Tax to 5 leaves Amount as it
        ''' was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableInvoice.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoice.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark is read without a DBNull guard, unlike Reference, so a DBNull cell throws
        ''' InvalidCastException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Return CType(Me(Me.tableInvoice.RemarkColumn),String)
            End Get
            Set
                Me(Me.tableInvoice.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Return CType(Me(Me.tableInvoice.OtherColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoice.OtherColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LedID and ALedID are plain Integer columns. This class defines no relation property for
        ''' either of them, so they are read and written as bare numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedID() As Integer
            Get
                Return CType(Me(Me.tableInvoice.LedIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoice.LedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALedID() As Integer
            Get
                Return CType(Me(Me.tableInvoice.ALedIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoice.ALedIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent Transactions row through the relation named FK_Invoice_Transactions1. The getter
        ''' returns Nothing when this row's relation key matches no Transactions row, and assigning
        ''' Nothing clears the relation columns to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransactionsRow() As TransactionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Invoice_Transactions1")),TransactionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Invoice_Transactions1"))
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for Reference, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.ReferenceColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Reference, so IsReferenceNull returns True and reading Reference
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tableInvoice.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LastModifiedDate, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableInvoice.LastModifiedDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears LastModifiedDate to DBNull. This is the only way to store "no date", since a Date
        ''' value itself cannot be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableInvoice.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child InvItems rows through FK_InvItems_Invoice, returned as an empty array when there
        ''' are none. InvoiceAbillparticularRow.GetInvItemsRows uses a different relation into the
        ''' same child table, so one InvItems row can be reached from both an invoice and a
        ''' particular.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvItemsRows() As InvItemsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InvItems_Invoice")),InvItemsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvoiceAbillparticularRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor for the column lookups below.
        ''' </summary>
        Private tableInvoiceAbillparticular As InvoiceAbillparticularDataTable
        
        ''' <summary>
        ''' The cast fails with InvalidCastException unless the builder's table is an
        ''' InvoiceAbillparticularDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceAbillparticular = CType(Me.Table,InvoiceAbillparticularDataTable)
        End Sub
        
        ''' <summary>
        ''' ApartID is read without a DBNull guard, so an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApartID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceAbillparticular.ApartIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceAbillparticular.ApartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Particular() As String
            Get
                Return CType(Me(Me.tableInvoiceAbillparticular.ParticularColumn),String)
            End Get
            Set
                Me(Me.tableInvoiceAbillparticular.ParticularColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate, Tax and Discount are plain Decimal columns with no DBNull guard. Each setter
        ''' stores its value unchanged, and no total is derived from them here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tableInvoiceAbillparticular.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoiceAbillparticular.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tableInvoiceAbillparticular.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoiceAbillparticular.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Return CType(Me(Me.tableInvoiceAbillparticular.DiscountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvoiceAbillparticular.DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Child InvItems rows through FK_InvItems_InvoiceAbillparticular. The result is an empty
        ''' array when no InvItems row points at this particular.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvItemsRows() As InvItemsRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_InvItems_InvoiceAbillparticular")),InvItemsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvOPDParticularRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor. This row class has no relation members, so
        ''' the field is used only for column lookups.
        ''' </summary>
        Private tableInvOPDParticular As InvOPDParticularDataTable
        
        ''' <summary>
        ''' The cast throws InvalidCastException unless the row belongs to an
        ''' InvOPDParticularDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvOPDParticular = CType(Me.Table,InvOPDParticularDataTable)
        End Sub
        
        ''' <summary>
        ''' Sr is read as Integer with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sr() As Integer
            Get
                Return CType(Me(Me.tableInvOPDParticular.SrColumn),Integer)
            End Get
            Set
                Me(Me.tableInvOPDParticular.SrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Particular() As String
            Get
                Return CType(Me(Me.tableInvOPDParticular.ParticularColumn),String)
            End Get
            Set
                Me(Me.tableInvOPDParticular.ParticularColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount, Tax and Discount are independent Decimal cells. None is computed from the others
        ''' in this class, and a DBNull in any of them throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableInvOPDParticular.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvOPDParticular.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tableInvOPDParticular.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvOPDParticular.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Return CType(Me(Me.tableInvOPDParticular.DiscountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvOPDParticular.DiscountColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JobtitleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor for the JobID and Jobtitle accessors.
        ''' </summary>
        Private tableJobtitle As JobtitleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJobtitle = CType(Me.Table,JobtitleDataTable)
        End Sub
        
        ''' <summary>
        ''' JobID is read without a DBNull guard, so an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobID() As Integer
            Get
                Return CType(Me(Me.tableJobtitle.JobIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJobtitle.JobIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Jobtitle is read as a String with no DBNull guard, so reading an empty cell throws
        ''' instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jobtitle() As String
            Get
                Return CType(Me(Me.tableJobtitle.JobtitleColumn),String)
            End Get
            Set
                Me(Me.tableJobtitle.JobtitleColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KeyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor for the id and Pass accessors.
        ''' </summary>
        Private tableKey As KeyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKey = CType(Me.Table,KeyDataTable)
        End Sub
        
        ''' <summary>
        ''' id is read as Integer with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableKey.idColumn),Integer)
            End Get
            Set
                Me(Me.tableKey.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pass is read and written as a plain String, exactly as stored in the cell, with no
        ''' DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass() As String
            Get
                Return CType(Me(Me.tableKey.PassColumn),String)
            End Get
            Set
                Me(Me.tableKey.PassColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LabparticularsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor. The relation members below use Me.Table
        ''' directly instead of this field.
        ''' </summary>
        Private tableLabparticulars As LabparticularsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLabparticulars = CType(Me.Table,LabparticularsDataTable)
        End Sub
        
        ''' <summary>
        ''' LParticularID is read without a DBNull guard, so an empty cell throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LParticularID() As Integer
            Get
                Return CType(Me(Me.tableLabparticulars.LParticularIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLabparticulars.LParticularIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' INVLABID may be DBNull, so the getter turns the conversion failure into
        ''' StrongTypingException rather than returning 0. For example, after SetINVLABIDNull,
        ''' IsINVLABIDNull is True and reading INVLABID throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVLABID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLabparticulars.INVLABIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVLABID' in table 'Labparticulars' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLabparticulars.INVLABIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Testtype and Subtest are read as String with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Testtype() As String
            Get
                Return CType(Me(Me.tableLabparticulars.TesttypeColumn),String)
            End Get
            Set
                Me(Me.tableLabparticulars.TesttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtest() As String
            Get
                Return CType(Me(Me.tableLabparticulars.SubtestColumn),String)
            End Get
            Set
                Me(Me.tableLabparticulars.SubtestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remark may be DBNull. The getter rethrows the conversion failure as
        ''' StrongTypingException, so test IsRemarkNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableLabparticulars.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'Labparticulars' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLabparticulars.RemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent InvLAB row through FK_Labparticulars_InvLAB, the same relation
        ''' InvLABRow.GetLabparticularsRows uses downward. The getter returns Nothing when this
        ''' row's relation key is DBNull or matches no InvLAB row. Assigning a parent copies its key
        ''' into this row, and assigning Nothing clears the relation columns to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvLABRow() As InvLABRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Labparticulars_InvLAB")),InvLABRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Labparticulars_InvLAB"))
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for INVLABID, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVLABIDNull() As Boolean
            Return Me.IsNull(Me.tableLabparticulars.INVLABIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears INVLABID to DBNull. An Unchanged row becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVLABIDNull()
            Me(Me.tableLabparticulars.INVLABIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for Remark, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableLabparticulars.RemarkColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Remark, after which reading Remark throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarkNull()
            Me(Me.tableLabparticulars.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LabTemplateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor for the column accessors below.
        ''' </summary>
        Private tableLabTemplate As LabTemplateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLabTemplate = CType(Me.Table,LabTemplateDataTable)
        End Sub
        
        ''' <summary>
        ''' LTID is read as Integer with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LTID() As Integer
            Get
                Return CType(Me(Me.tableLabTemplate.LTIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLabTemplate.LTIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LabName is read as a String with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabName() As String
            Get
                Return CType(Me(Me.tableLabTemplate.LabNameColumn),String)
            End Get
            Set
                Me(Me.tableLabTemplate.LabNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address, City, Pin and Phone are read as String with no DBNull guard, so any empty cell
        ''' throws InvalidCastException. Pin and Phone are strings here, so leading zeros or
        ''' separators are kept as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableLabTemplate.AddressColumn),String)
            End Get
            Set
                Me(Me.tableLabTemplate.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableLabTemplate.CityColumn),String)
            End Get
            Set
                Me(Me.tableLabTemplate.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin() As String
            Get
                Return CType(Me(Me.tableLabTemplate.PinColumn),String)
            End Get
            Set
                Me(Me.tableLabTemplate.PinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableLabTemplate.PhoneColumn),String)
            End Get
            Set
                Me(Me.tableLabTemplate.PhoneColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LeavCertificateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor for the column accessors below.
        ''' </summary>
        Private tableLeavCertificate As LeavCertificateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLeavCertificate = CType(Me.Table,LeavCertificateDataTable)
        End Sub
        
        ''' <summary>
        ''' CerID is read as Integer with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CerID() As Integer
            Get
                Return CType(Me(Me.tableLeavCertificate.CerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLeavCertificate.CerIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OPDID is read as a plain Integer. The link to an OPDDB row goes through the OPDDBRow
        ''' property instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableLeavCertificate.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLeavCertificate.OPDIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IllnessDetails is read as a String with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IllnessDetails() As String
            Get
                Return CType(Me(Me.tableLeavCertificate.IllnessDetailsColumn),String)
            End Get
            Set
                Me(Me.tableLeavCertificate.IllnessDetailsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FromDate and todate are separate Date cells, each read without a DBNull guard. Nothing
        ''' in this class relates the two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromDate() As Date
            Get
                Return CType(Me(Me.tableLeavCertificate.FromDateColumn),Date)
            End Get
            Set
                Me(Me.tableLeavCertificate.FromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As Date
            Get
                Return CType(Me(Me.tableLeavCertificate.todateColumn),Date)
            End Get
            Set
                Me(Me.tableLeavCertificate.todateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text may be DBNull. The getter rethrows the conversion failure as StrongTypingException,
        ''' so call IsTextNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeavCertificate.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'LeavCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeavCertificate.TextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DisDate is read as a Date with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisDate() As Date
            Get
                Return CType(Me(Me.tableLeavCertificate.DisDateColumn),Date)
            End Get
            Set
                Me(Me.tableLeavCertificate.DisDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Time is held as a String rather than a Date, so it is stored and returned as text with
        ''' no parsing or validation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Return CType(Me(Me.tableLeavCertificate.TimeColumn),String)
            End Get
            Set
                Me(Me.tableLeavCertificate.TimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent OPDDB row through FK_LeavCertificate_OPDDB. The getter returns Nothing when this
        ''' row's relation key matches no OPDDB row, and assigning Nothing clears the relation
        ''' columns to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LeavCertificate_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LeavCertificate_OPDDB"))
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for Text, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableLeavCertificate.TextColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Text, after which reading Text throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableLeavCertificate.TextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LedgerGroupsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed LedgerGroups table for the accessors below. The cast throws
        ''' InvalidCastException if the row's table is of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLedgerGroups = CType(Me.Table,LedgerGroupsDataTable)
        End Sub
        
        ''' <summary>
        ''' LedGroupID is read as Integer with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LedGroupID() As Integer
            Get
                Return CType(Me(Me.tableLedgerGroups.LedGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLedgerGroups.LedGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocNo may be DBNull. Reading an empty cell throws StrongTypingException that wraps the
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerGroups.DocNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocNo' in table 'LedgerGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerGroups.DocNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupName may be DBNull. An empty cell throws StrongTypingException rather than yielding
        ''' Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLedgerGroups.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'LedgerGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerGroups.GroupNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupUnder is an Integer cell that may hold DBNull. Reading it then throws
        ''' StrongTypingException instead of returning 0, so a stored 0 and an empty cell never read
        ''' the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupUnder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLedgerGroups.GroupUnderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupUnder' in table 'LedgerGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLedgerGroups.GroupUnderColumn) = value
            End Set
        End Property
    End Class
    
End Class
