Partial Public Class VeldaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DocDBRowChanged As DocDBRowChangeEventHandler
        
        Public Event DocDBRowDeleting As DocDBRowChangeEventHandler
        
        Public Event DocDBRowDeleted As DocDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocDBRow(ByVal row As DocDBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocDBRow( _
                    ByVal DocName As String,  _
                    ByVal BOD As String,  _
                    ByVal Gender As String,  _
                    ByVal Title As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phonep As String,  _
                    ByVal Phonea As String,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal Type As Integer,  _
                    ByVal Job As String,  _
                    ByVal Education As String,  _
                    ByVal Caddress As String,  _
                    ByVal Ccity As String,  _
                    ByVal Cstate As String,  _
                    ByVal Czip As String,  _
                    ByVal Ccountry As String,  _
                    ByVal Cphonep As String,  _
                    ByVal Cphonea As String,  _
                    ByVal Cweb As String,  _
                    ByVal Cemail As String,  _
                    ByVal Note As String,  _
                    ByVal image() As Byte,  _
                    ByVal Entrydate As Date,  _
                    ByVal parentLedgersRowByLedgers_DocDB As LedgersRow) As DocDBRow
            Dim rowDocDBRow As DocDBRow = CType(Me.NewRow,DocDBRow)
            rowDocDBRow.ItemArray = New Object() {Nothing, DocName, BOD, Gender, Title, Address, City, State, Zip, Country, Phonep, Phonea, Web, Email, Type, Job, Education, Caddress, Ccity, Cstate, Czip, Ccountry, Cphonep, Cphonea, Cweb, Cemail, Note, image, Entrydate, parentLedgersRowByLedgers_DocDB(0)}
            Me.Rows.Add(rowDocDBRow)
            Return rowDocDBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDoctID(ByVal DoctID As Integer) As DocDBRow
            Return CType(Me.Rows.Find(New Object() {DoctID}),DocDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocDBDataTable = CType(MyBase.Clone,DocDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocDBDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDoctID = MyBase.Columns("DoctID")
            Me.columnDocName = MyBase.Columns("DocName")
            Me.columnBOD = MyBase.Columns("BOD")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnPhonep = MyBase.Columns("Phonep")
            Me.columnPhonea = MyBase.Columns("Phonea")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnType = MyBase.Columns("Type")
            Me.columnJob = MyBase.Columns("Job")
            Me.columnEducation = MyBase.Columns("Education")
            Me.columnCaddress = MyBase.Columns("Caddress")
            Me.columnCcity = MyBase.Columns("Ccity")
            Me.columnCstate = MyBase.Columns("Cstate")
            Me.columnCzip = MyBase.Columns("Czip")
            Me.columnCcountry = MyBase.Columns("Ccountry")
            Me.columnCphonep = MyBase.Columns("Cphonep")
            Me.columnCphonea = MyBase.Columns("Cphonea")
            Me.columnCweb = MyBase.Columns("Cweb")
            Me.columnCemail = MyBase.Columns("Cemail")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnimage = MyBase.Columns("image")
            Me.columnEntrydate = MyBase.Columns("Entrydate")
            Me.columnLedgerID = MyBase.Columns("LedgerID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDoctID = New Global.System.Data.DataColumn("DoctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctID)
            Me.columnDocName = New Global.System.Data.DataColumn("DocName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocName)
            Me.columnBOD = New Global.System.Data.DataColumn("BOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOD)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPhonep = New Global.System.Data.DataColumn("Phonep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhonep)
            Me.columnPhonea = New Global.System.Data.DataColumn("Phonea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhonea)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnJob = New Global.System.Data.DataColumn("Job", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob)
            Me.columnEducation = New Global.System.Data.DataColumn("Education", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducation)
            Me.columnCaddress = New Global.System.Data.DataColumn("Caddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddress)
            Me.columnCcity = New Global.System.Data.DataColumn("Ccity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcity)
            Me.columnCstate = New Global.System.Data.DataColumn("Cstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstate)
            Me.columnCzip = New Global.System.Data.DataColumn("Czip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCzip)
            Me.columnCcountry = New Global.System.Data.DataColumn("Ccountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcountry)
            Me.columnCphonep = New Global.System.Data.DataColumn("Cphonep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCphonep)
            Me.columnCphonea = New Global.System.Data.DataColumn("Cphonea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCphonea)
            Me.columnCweb = New Global.System.Data.DataColumn("Cweb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCweb)
            Me.columnCemail = New Global.System.Data.DataColumn("Cemail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCemail)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnimage = New Global.System.Data.DataColumn("image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimage)
            Me.columnEntrydate = New Global.System.Data.DataColumn("Entrydate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrydate)
            Me.columnLedgerID = New Global.System.Data.DataColumn("LedgerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDoctID}, true))
            Me.columnDoctID.AutoIncrement = true
            Me.columnDoctID.AllowDBNull = false
            Me.columnDoctID.ReadOnly = true
            Me.columnDoctID.Unique = true
            Me.columnDocName.AllowDBNull = false
            Me.columnDocName.MaxLength = 50
            Me.columnBOD.MaxLength = 50
            Me.columnGender.MaxLength = 50
            Me.columnTitle.MaxLength = 50
            Me.columnAddress.MaxLength = 2147483647
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnZip.MaxLength = 50
            Me.columnCountry.MaxLength = 50
            Me.columnPhonep.MaxLength = 50
            Me.columnPhonea.MaxLength = 50
            Me.columnWeb.MaxLength = 2147483647
            Me.columnEmail.MaxLength = 2147483647
            Me.columnType.AllowDBNull = false
            Me.columnJob.MaxLength = 50
            Me.columnEducation.MaxLength = 2147483647
            Me.columnCaddress.MaxLength = 2147483647
            Me.columnCcity.MaxLength = 50
            Me.columnCstate.MaxLength = 50
            Me.columnCzip.MaxLength = 50
            Me.columnCcountry.MaxLength = 50
            Me.columnCphonep.MaxLength = 50
            Me.columnCphonea.MaxLength = 50
            Me.columnCweb.MaxLength = 2147483647
            Me.columnCemail.MaxLength = 2147483647
            Me.columnNote.MaxLength = 2147483647
            Me.columnEntrydate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocDBRow() As DocDBRow
            Return CType(Me.NewRow,DocDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocDBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocDBRowChangedEvent) Is Nothing) Then
                RaiseEvent DocDBRowChanged(Me, New DocDBRowChangeEvent(CType(e.Row,DocDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocDBRowChangingEvent) Is Nothing) Then
                RaiseEvent DocDBRowChanging(Me, New DocDBRowChangeEvent(CType(e.Row,DocDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocDBRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocDBRowDeleted(Me, New DocDBRowChangeEvent(CType(e.Row,DocDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocDBRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocDBRowDeleting(Me, New DocDBRowChangeEvent(CType(e.Row,DocDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDocDBRow(ByVal row As DocDBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As VeldaBexDataSet = New VeldaBexDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocDBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeeDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnEName As Global.System.Data.DataColumn
        
        Private columnBOD As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnPhonep As Global.System.Data.DataColumn
        
        Private columnPhonea As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnJob As Global.System.Data.DataColumn
        
        Private columnEducation As Global.System.Data.DataColumn
        
        Private columnHdate As Global.System.Data.DataColumn
        
        Private columnSalary As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnHworks As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnimage As Global.System.Data.DataColumn
        
        Private columnEntrydate As Global.System.Data.DataColumn
        
        Private columnLedgerID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeeDB"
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
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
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
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhonepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhonep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhonea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EducationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEducation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HworksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHworks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntrydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LedgerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedgerID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeeDBRow
            Get
                Return CType(Me.Rows(index),EmployeeDBRow)
            End Get
        End Property
        
        Public Event EmployeeDBRowChanging As EmployeeDBRowChangeEventHandler
        
        Public Event EmployeeDBRowChanged As EmployeeDBRowChangeEventHandler
        
        Public Event EmployeeDBRowDeleting As EmployeeDBRowChangeEventHandler
        
        Public Event EmployeeDBRowDeleted As EmployeeDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmployeeDBRow(ByVal row As EmployeeDBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmployeeDBRow( _
                    ByVal EName As String,  _
                    ByVal BOD As String,  _
                    ByVal Gender As String,  _
                    ByVal Title As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phonep As String,  _
                    ByVal Phonea As String,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal Department As String,  _
                    ByVal Job As String,  _
                    ByVal Education As String,  _
                    ByVal Hdate As Date,  _
                    ByVal Salary As String,  _
                    ByVal OT As String,  _
                    ByVal Hworks As String,  _
                    ByVal Note As String,  _
                    ByVal image() As Byte,  _
                    ByVal Entrydate As Date,  _
                    ByVal parentLedgersRowByLedgers_EmployeeDB As LedgersRow) As EmployeeDBRow
            Dim rowEmployeeDBRow As EmployeeDBRow = CType(Me.NewRow,EmployeeDBRow)
            rowEmployeeDBRow.ItemArray = New Object() {Nothing, EName, BOD, Gender, Title, Address, City, State, Zip, Country, Phonep, Phonea, Web, Email, Department, Job, Education, Hdate, Salary, OT, Hworks, Note, image, Entrydate, parentLedgersRowByLedgers_EmployeeDB(0)}
            Me.Rows.Add(rowEmployeeDBRow)
            Return rowEmployeeDBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEmployeeID(ByVal EmployeeID As Integer) As EmployeeDBRow
            Return CType(Me.Rows.Find(New Object() {EmployeeID}),EmployeeDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeeDBDataTable = CType(MyBase.Clone,EmployeeDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeeDBDataTable
        End Function
        
    End Class
    
End Class
