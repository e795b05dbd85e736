Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BbookCashinHandledgersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLedgerID As Global.System.Data.DataColumn
        
        Private columnLedgerName As Global.System.Data.DataColumn
        
        Private columnLedGroupID As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Public Event BbookCashinHandledgersRowChanged As BbookCashinHandledgersRowChangeEventHandler
        
        Public Event BbookCashinHandledgersRowDeleting As BbookCashinHandledgersRowChangeEventHandler
        
        Public Event BbookCashinHandledgersRowDeleted As BbookCashinHandledgersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBbookCashinHandledgersRow(ByVal row As BbookCashinHandledgersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBbookCashinHandledgersRow(ByVal LedgerID As Integer, ByVal LedgerName As String, ByVal LedGroupID As Integer, ByVal Expr1 As Decimal, ByVal Expr2 As Decimal) As BbookCashinHandledgersRow
            Dim rowBbookCashinHandledgersRow As BbookCashinHandledgersRow = CType(Me.NewRow,BbookCashinHandledgersRow)
            Dim columnValuesArray() As Object = New Object() {LedgerID, LedgerName, LedGroupID, Expr1, Expr2}
            rowBbookCashinHandledgersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBbookCashinHandledgersRow)
            Return rowBbookCashinHandledgersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLedgerID(ByVal LedgerID As Integer) As BbookCashinHandledgersRow
            Return CType(Me.Rows.Find(New Object() {LedgerID}),BbookCashinHandledgersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BbookCashinHandledgersDataTable = CType(MyBase.Clone,BbookCashinHandledgersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BbookCashinHandledgersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLedgerID = MyBase.Columns("LedgerID")
            Me.columnLedgerName = MyBase.Columns("LedgerName")
            Me.columnLedGroupID = MyBase.Columns("LedGroupID")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLedgerID = New Global.System.Data.DataColumn("LedgerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerID)
            Me.columnLedgerName = New Global.System.Data.DataColumn("LedgerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedgerName)
            Me.columnLedGroupID = New Global.System.Data.DataColumn("LedGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedGroupID)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedgerID}, true))
            Me.columnLedgerID.AllowDBNull = false
            Me.columnLedgerID.Unique = true
            Me.columnLedgerName.MaxLength = 50
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBbookCashinHandledgersRow() As BbookCashinHandledgersRow
            Return CType(Me.NewRow,BbookCashinHandledgersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BbookCashinHandledgersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BbookCashinHandledgersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BbookCashinHandledgersRowChanged(Me, New BbookCashinHandledgersRowChangeEvent(CType(e.Row,BbookCashinHandledgersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BbookCashinHandledgersRowChanging(Me, New BbookCashinHandledgersRowChangeEvent(CType(e.Row,BbookCashinHandledgersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BbookCashinHandledgersRowDeleted(Me, New BbookCashinHandledgersRowChangeEvent(CType(e.Row,BbookCashinHandledgersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BbookCashinHandledgersRowDeleting(Me, New BbookCashinHandledgersRowChangeEvent(CType(e.Row,BbookCashinHandledgersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBbookCashinHandledgersRow(ByVal row As BbookCashinHandledgersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OPDDataSet = New OPDDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BbookCashinHandledgersDataTable"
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
    Partial Public Class CRRoundnoteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAdmitID As Global.System.Data.DataColumn
        
        Private columnATreatID As Global.System.Data.DataColumn
        
        Private columnDrvisit As Global.System.Data.DataColumn
        
        Private columnEdate As Global.System.Data.DataColumn
        
        Private columnsymptom As Global.System.Data.DataColumn
        
        Private columnExamination As Global.System.Data.DataColumn
        
        Private columnGnadvace As Global.System.Data.DataColumn
        
        Private columnAssessment As Global.System.Data.DataColumn
        
        Private columnPlanning As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnAtreat As Global.System.Data.DataColumn
        
        Private columnDurgName As Global.System.Data.DataColumn
        
        Private columnDrugType As Global.System.Data.DataColumn
        
        Private columnDose As Global.System.Data.DataColumn
        
        Private columnMethod As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columnInstructions As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CRRoundnote"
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
        Public ReadOnly Property AdmitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATreatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATreatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrvisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrvisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property symptomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsymptom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExaminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExamination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GnadvaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGnadvace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssessmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AtreatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtreat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurgNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurgName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstructions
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CRRoundnoteRow
            Get
                Return CType(Me.Rows(index),CRRoundnoteRow)
            End Get
        End Property
        
        Public Event CRRoundnoteRowChanging As CRRoundnoteRowChangeEventHandler
        
        Public Event CRRoundnoteRowChanged As CRRoundnoteRowChangeEventHandler
        
        Public Event CRRoundnoteRowDeleting As CRRoundnoteRowChangeEventHandler
        
        Public Event CRRoundnoteRowDeleted As CRRoundnoteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCRRoundnoteRow(ByVal row As CRRoundnoteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCRRoundnoteRow( _
                    ByVal AdmitID As Integer,  _
                    ByVal ATreatID As Integer,  _
                    ByVal Drvisit As String,  _
                    ByVal Edate As Date,  _
                    ByVal symptom As String,  _
                    ByVal Examination As String,  _
                    ByVal Gnadvace As String,  _
                    ByVal Assessment As String,  _
                    ByVal Planning As String,  _
                    ByVal Note As String,  _
                    ByVal Atreat As Integer,  _
                    ByVal DurgName As String,  _
                    ByVal DrugType As String,  _
                    ByVal Dose As String,  _
                    ByVal Method As String,  _
                    ByVal Days As String,  _
                    ByVal Instructions As String) As CRRoundnoteRow
            Dim rowCRRoundnoteRow As CRRoundnoteRow = CType(Me.NewRow,CRRoundnoteRow)
            Dim columnValuesArray() As Object = New Object() {AdmitID, ATreatID, Drvisit, Edate, symptom, Examination, Gnadvace, Assessment, Planning, Note, Atreat, DurgName, DrugType, Dose, Method, Days, Instructions}
            rowCRRoundnoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCRRoundnoteRow)
            Return rowCRRoundnoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CRRoundnoteDataTable = CType(MyBase.Clone,CRRoundnoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CRRoundnoteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAdmitID = MyBase.Columns("AdmitID")
            Me.columnATreatID = MyBase.Columns("ATreatID")
            Me.columnDrvisit = MyBase.Columns("Drvisit")
            Me.columnEdate = MyBase.Columns("Edate")
            Me.columnsymptom = MyBase.Columns("symptom")
            Me.columnExamination = MyBase.Columns("Examination")
            Me.columnGnadvace = MyBase.Columns("Gnadvace")
            Me.columnAssessment = MyBase.Columns("Assessment")
            Me.columnPlanning = MyBase.Columns("Planning")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnAtreat = MyBase.Columns("Atreat")
            Me.columnDurgName = MyBase.Columns("DurgName")
            Me.columnDrugType = MyBase.Columns("DrugType")
            Me.columnDose = MyBase.Columns("Dose")
            Me.columnMethod = MyBase.Columns("Method")
            Me.columnDays = MyBase.Columns("Days")
            Me.columnInstructions = MyBase.Columns("Instructions")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAdmitID = New Global.System.Data.DataColumn("AdmitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmitID)
            Me.columnATreatID = New Global.System.Data.DataColumn("ATreatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATreatID)
            Me.columnDrvisit = New Global.System.Data.DataColumn("Drvisit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrvisit)
            Me.columnEdate = New Global.System.Data.DataColumn("Edate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdate)
            Me.columnsymptom = New Global.System.Data.DataColumn("symptom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsymptom)
            Me.columnExamination = New Global.System.Data.DataColumn("Examination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExamination)
            Me.columnGnadvace = New Global.System.Data.DataColumn("Gnadvace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnadvace)
            Me.columnAssessment = New Global.System.Data.DataColumn("Assessment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessment)
            Me.columnPlanning = New Global.System.Data.DataColumn("Planning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanning)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnAtreat = New Global.System.Data.DataColumn("Atreat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAtreat)
            Me.columnDurgName = New Global.System.Data.DataColumn("DurgName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurgName)
            Me.columnDrugType = New Global.System.Data.DataColumn("DrugType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugType)
            Me.columnDose = New Global.System.Data.DataColumn("Dose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDose)
            Me.columnMethod = New Global.System.Data.DataColumn("Method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnInstructions = New Global.System.Data.DataColumn("Instructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstructions)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAdmitID, Me.columnATreatID, Me.columnAtreat}, false))
            Me.columnAdmitID.AllowDBNull = false
            Me.columnDrvisit.MaxLength = 50
            Me.columnsymptom.MaxLength = Integer.MaxValue
            Me.columnExamination.MaxLength = Integer.MaxValue
            Me.columnGnadvace.MaxLength = Integer.MaxValue
            Me.columnAssessment.MaxLength = Integer.MaxValue
            Me.columnPlanning.MaxLength = Integer.MaxValue
            Me.columnNote.MaxLength = Integer.MaxValue
            Me.columnDurgName.MaxLength = 50
            Me.columnDrugType.MaxLength = 50
            Me.columnDose.MaxLength = 50
            Me.columnMethod.MaxLength = 50
            Me.columnDays.MaxLength = 50
            Me.columnInstructions.MaxLength = Integer.MaxValue
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCRRoundnoteRow() As CRRoundnoteRow
            Return CType(Me.NewRow,CRRoundnoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CRRoundnoteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CRRoundnoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CRRoundnoteRowChanged(Me, New CRRoundnoteRowChangeEvent(CType(e.Row,CRRoundnoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CRRoundnoteRowChanging(Me, New CRRoundnoteRowChangeEvent(CType(e.Row,CRRoundnoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CRRoundnoteRowDeleted(Me, New CRRoundnoteRowChangeEvent(CType(e.Row,CRRoundnoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CRRoundnoteRowDeleting(Me, New CRRoundnoteRowChangeEvent(CType(e.Row,CRRoundnoteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCRRoundnoteRow(ByVal row As CRRoundnoteRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
