Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    
    Public Delegate Sub AllRoundnoteRowChangeEventHandler(ByVal sender As Object, ByVal e As AllRoundnoteRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AllRoundnoteDataTable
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
            Me.TableName = "AllRoundnote"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AllRoundnoteRow
            Get
                Return CType(Me.Rows(index),AllRoundnoteRow)
            End Get
        End Property
        
        Public Event AllRoundnoteRowChanging As AllRoundnoteRowChangeEventHandler
        
        Public Event AllRoundnoteRowChanged As AllRoundnoteRowChangeEventHandler
        
        Public Event AllRoundnoteRowDeleting As AllRoundnoteRowChangeEventHandler
        
        Public Event AllRoundnoteRowDeleted As AllRoundnoteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAllRoundnoteRow(ByVal row As AllRoundnoteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAllRoundnoteRow(ByVal AdmitID As Integer, ByVal ATreatID As Integer, ByVal Drvisit As String, ByVal Edate As Date, ByVal symptom As String, ByVal Examination As String, ByVal Gnadvace As String, ByVal Assessment As String, ByVal Planning As String, ByVal Note As String, ByVal Atreat As Integer, ByVal DurgName As String, ByVal DrugType As String, ByVal Dose As String, ByVal Method As String, ByVal Days As String, ByVal Instructions As String) As AllRoundnoteRow
            Dim rowAllRoundnoteRow As AllRoundnoteRow = CType(Me.NewRow,AllRoundnoteRow)
            Dim columnValuesArray() As Object = New Object() {AdmitID, ATreatID, Drvisit, Edate, symptom, Examination, Gnadvace, Assessment, Planning, Note, Atreat, DurgName, DrugType, Dose, Method, Days, Instructions}
            rowAllRoundnoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAllRoundnoteRow)
            Return rowAllRoundnoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AllRoundnoteDataTable = CType(MyBase.Clone,AllRoundnoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AllRoundnoteDataTable()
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
            Me.columnAdmitID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAllRoundnoteRow() As AllRoundnoteRow
            Return CType(Me.NewRow,AllRoundnoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllRoundnoteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllRoundnoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AllRoundnoteRowChangedEvent) Is Nothing) Then
                RaiseEvent AllRoundnoteRowChanged(Me, New AllRoundnoteRowChangeEvent(CType(e.Row,AllRoundnoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AllRoundnoteRowChangingEvent) Is Nothing) Then
                RaiseEvent AllRoundnoteRowChanging(Me, New AllRoundnoteRowChangeEvent(CType(e.Row,AllRoundnoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AllRoundnoteRowDeletedEvent) Is Nothing) Then
                RaiseEvent AllRoundnoteRowDeleted(Me, New AllRoundnoteRowChangeEvent(CType(e.Row,AllRoundnoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AllRoundnoteRowDeletingEvent) Is Nothing) Then
                RaiseEvent AllRoundnoteRowDeleting(Me, New AllRoundnoteRowChangeEvent(CType(e.Row,AllRoundnoteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAllRoundnoteRow(ByVal row As AllRoundnoteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AllRoundnoteRow
        Inherits Global.System.Data.DataRow
        
        Private tableAllRoundnote As AllRoundnoteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAllRoundnote = CType(Me.Table,AllRoundnoteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmitID() As Integer
            Get
                Return CType(Me(Me.tableAllRoundnote.AdmitIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAllRoundnote.AdmitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATreatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.ATreatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATreatID' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.ATreatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drvisit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.DrvisitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drvisit' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.DrvisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.EdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edate' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.EdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property symptom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.symptomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'symptom' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.symptomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Examination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.ExaminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Examination' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.ExaminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gnadvace() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.GnadvaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gnadvace' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.GnadvaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.AssessmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessment' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.AssessmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planning() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.PlanningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Planning' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.PlanningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Atreat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.AtreatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Atreat' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.AtreatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DurgName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.DurgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurgName' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.DurgNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.DrugTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugType' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.DrugTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dose() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.DoseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dose' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.DoseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllRoundnote.InstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instructions' in table 'AllRoundnote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllRoundnote.InstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATreatIDNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.ATreatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATreatIDNull()
            Me(Me.tableAllRoundnote.ATreatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrvisitNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.DrvisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrvisitNull()
            Me(Me.tableAllRoundnote.DrvisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEdateNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.EdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEdateNull()
            Me(Me.tableAllRoundnote.EdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssymptomNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.symptomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsymptomNull()
            Me(Me.tableAllRoundnote.symptomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExaminationNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.ExaminationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExaminationNull()
            Me(Me.tableAllRoundnote.ExaminationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGnadvaceNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.GnadvaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGnadvaceNull()
            Me(Me.tableAllRoundnote.GnadvaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessmentNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.AssessmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessmentNull()
            Me(Me.tableAllRoundnote.AssessmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlanningNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.PlanningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlanningNull()
            Me(Me.tableAllRoundnote.PlanningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAllRoundnote.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAtreatNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.AtreatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAtreatNull()
            Me(Me.tableAllRoundnote.AtreatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurgNameNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.DurgNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurgNameNull()
            Me(Me.tableAllRoundnote.DurgNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugTypeNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.DrugTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugTypeNull()
            Me(Me.tableAllRoundnote.DrugTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoseNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.DoseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoseNull()
            Me(Me.tableAllRoundnote.DoseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableAllRoundnote.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableAllRoundnote.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstructionsNull() As Boolean
            Return Me.IsNull(Me.tableAllRoundnote.InstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstructionsNull()
            Me(Me.tableAllRoundnote.InstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AllRoundnoteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AllRoundnoteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AllRoundnoteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AllRoundnoteRow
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
