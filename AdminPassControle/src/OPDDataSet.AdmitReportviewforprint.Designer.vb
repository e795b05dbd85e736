Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    
    Public Delegate Sub AdmitReportviewforprintRowChangeEventHandler(ByVal sender As Object, ByVal e As AdmitReportviewforprintRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AdmitReportviewforprintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnAdmitID As Global.System.Data.DataColumn
        
        Private columnOPDID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnPName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnPhonep As Global.System.Data.DataColumn
        
        Private columnDocName As Global.System.Data.DataColumn
        
        Private columnAdmitDate As Global.System.Data.DataColumn
        
        Private columnTime As Global.System.Data.DataColumn
        
        Private columnBedID As Global.System.Data.DataColumn
        
        Private columnWard As Global.System.Data.DataColumn
        
        Private columnwcharge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AdmitReportviewforprint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhonepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhonep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AdmitReportviewforprintRow
            Get
                Return CType(Me.Rows(index),AdmitReportviewforprintRow)
            End Get
        End Property
        
        Public Event AdmitReportviewforprintRowChanging As AdmitReportviewforprintRowChangeEventHandler
        
        Public Event AdmitReportviewforprintRowChanged As AdmitReportviewforprintRowChangeEventHandler
        
        Public Event AdmitReportviewforprintRowDeleting As AdmitReportviewforprintRowChangeEventHandler
        
        Public Event AdmitReportviewforprintRowDeleted As AdmitReportviewforprintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdmitReportviewforprintRow(ByVal row As AdmitReportviewforprintRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdmitReportviewforprintRow(ByVal InvoiceID As Integer, ByVal AdmitID As Integer, ByVal OPDID As Integer, ByVal Title As String, ByVal PName As String, ByVal Address As String, ByVal City As String, ByVal Phonep As String, ByVal DocName As String, ByVal AdmitDate As Date, ByVal Time As String, ByVal BedID As String, ByVal Ward As String, ByVal wcharge As Decimal) As AdmitReportviewforprintRow
            Dim rowAdmitReportviewforprintRow As AdmitReportviewforprintRow = CType(Me.NewRow,AdmitReportviewforprintRow)
            Dim columnValuesArray() As Object = New Object() {InvoiceID, AdmitID, OPDID, Title, PName, Address, City, Phonep, DocName, AdmitDate, Time, BedID, Ward, wcharge}
            rowAdmitReportviewforprintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdmitReportviewforprintRow)
            Return rowAdmitReportviewforprintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AdmitReportviewforprintDataTable = CType(MyBase.Clone,AdmitReportviewforprintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdmitReportviewforprintDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnAdmitID = MyBase.Columns("AdmitID")
            Me.columnOPDID = MyBase.Columns("OPDID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnPName = MyBase.Columns("PName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnPhonep = MyBase.Columns("Phonep")
            Me.columnDocName = MyBase.Columns("DocName")
            Me.columnAdmitDate = MyBase.Columns("AdmitDate")
            Me.columnTime = MyBase.Columns("Time")
            Me.columnBedID = MyBase.Columns("BedID")
            Me.columnWard = MyBase.Columns("Ward")
            Me.columnwcharge = MyBase.Columns("wcharge")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnAdmitID = New Global.System.Data.DataColumn("AdmitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmitID)
            Me.columnOPDID = New Global.System.Data.DataColumn("OPDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPDID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnPName = New Global.System.Data.DataColumn("PName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnPhonep = New Global.System.Data.DataColumn("Phonep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhonep)
            Me.columnDocName = New Global.System.Data.DataColumn("DocName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocName)
            Me.columnAdmitDate = New Global.System.Data.DataColumn("AdmitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmitDate)
            Me.columnTime = New Global.System.Data.DataColumn("Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnBedID = New Global.System.Data.DataColumn("BedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedID)
            Me.columnWard = New Global.System.Data.DataColumn("Ward", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWard)
            Me.columnwcharge = New Global.System.Data.DataColumn("wcharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwcharge)
            Me.columnInvoiceID.AllowDBNull = false
            Me.columnAdmitID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdmitReportviewforprintRow() As AdmitReportviewforprintRow
            Return CType(Me.NewRow,AdmitReportviewforprintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdmitReportviewforprintRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdmitReportviewforprintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AdmitReportviewforprintRowChangedEvent) Is Nothing) Then
                RaiseEvent AdmitReportviewforprintRowChanged(Me, New AdmitReportviewforprintRowChangeEvent(CType(e.Row,AdmitReportviewforprintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AdmitReportviewforprintRowChangingEvent) Is Nothing) Then
                RaiseEvent AdmitReportviewforprintRowChanging(Me, New AdmitReportviewforprintRowChangeEvent(CType(e.Row,AdmitReportviewforprintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AdmitReportviewforprintRowDeletedEvent) Is Nothing) Then
                RaiseEvent AdmitReportviewforprintRowDeleted(Me, New AdmitReportviewforprintRowChangeEvent(CType(e.Row,AdmitReportviewforprintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AdmitReportviewforprintRowDeletingEvent) Is Nothing) Then
                RaiseEvent AdmitReportviewforprintRowDeleting(Me, New AdmitReportviewforprintRowChangeEvent(CType(e.Row,AdmitReportviewforprintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdmitReportviewforprintRow(ByVal row As AdmitReportviewforprintRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AdmitReportviewforprintRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdmitReportviewforprint As AdmitReportviewforprintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdmitReportviewforprint = CType(Me.Table,AdmitReportviewforprintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceID() As Integer
            Get
                Return CType(Me(Me.tableAdmitReportviewforprint.InvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableAdmitReportviewforprint.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.OPDIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPDID' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.PNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PName' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.PNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phonep() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.PhonepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phonep' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.PhonepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.DocNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocName' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.DocNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.AdmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmitDate' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.AdmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Time() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Time' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.BedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BedID' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.BedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ward() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.WardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ward' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.WardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wcharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAdmitReportviewforprint.wchargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wcharge' in table 'AdmitReportviewforprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmitReportviewforprint.wchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPDIDNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.OPDIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPDIDNull()
            Me(Me.tableAdmitReportviewforprint.OPDIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableAdmitReportviewforprint.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPNameNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.PNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPNameNull()
            Me(Me.tableAdmitReportviewforprint.PNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableAdmitReportviewforprint.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableAdmitReportviewforprint.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhonepNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.PhonepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhonepNull()
            Me(Me.tableAdmitReportviewforprint.PhonepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocNameNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.DocNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocNameNull()
            Me(Me.tableAdmitReportviewforprint.DocNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmitDateNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.AdmitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmitDateNull()
            Me(Me.tableAdmitReportviewforprint.AdmitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.TimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeNull()
            Me(Me.tableAdmitReportviewforprint.TimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBedIDNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.BedIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBedIDNull()
            Me(Me.tableAdmitReportviewforprint.BedIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWardNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.WardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWardNull()
            Me(Me.tableAdmitReportviewforprint.WardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswchargeNull() As Boolean
            Return Me.IsNull(Me.tableAdmitReportviewforprint.wchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwchargeNull()
            Me(Me.tableAdmitReportviewforprint.wchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AdmitReportviewforprintRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AdmitReportviewforprintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AdmitReportviewforprintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AdmitReportviewforprintRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
