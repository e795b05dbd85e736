Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DischargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDischargeRow( _
                    ByVal DisDate As Date,  _
                    ByVal dtime As String,  _
                    ByVal parentAdmitRowByFK_Discharge_Admit As AdmitRow,  _
                    ByVal Dignosis As String,  _
                    ByVal BP As String,  _
                    ByVal Weight As String,  _
                    ByVal TreatduringAdd As String,  _
                    ByVal Fundascopy As String,  _
                    ByVal Bloodgroup As String,  _
                    ByVal HB As String,  _
                    ByVal PCV As String,  _
                    ByVal ESR As String,  _
                    ByVal WBC As String,  _
                    ByVal Diff As String,  _
                    ByVal P As String,  _
                    ByVal L As String,  _
                    ByVal M As String,  _
                    ByVal E As String,  _
                    ByVal Urine As String,  _
                    ByVal Stool As String,  _
                    ByVal Sputam As String,  _
                    ByVal Urea As String,  _
                    ByVal Creatinnie As String,  _
                    ByVal SugarF As String,  _
                    ByVal SugarPP As String,  _
                    ByVal Cholest As String,  _
                    ByVal Lipid As String,  _
                    ByVal ProtainT As String,  _
                    ByVal ProtainA As String,  _
                    ByVal ProtainG As String,  _
                    ByVal ESF As String,  _
                    ByVal Bacteriology As String,  _
                    ByVal Rediology As String,  _
                    ByVal ECG As String,  _
                    ByVal Treatmentdischarge As String,  _
                    ByVal Specialinvestigation As String,  _
                    ByVal LetterRefDoc As String,  _
                    ByVal Age As String) As DischargeRow
            Dim rowDischargeRow As DischargeRow = CType(Me.NewRow,DischargeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DisDate, dtime, parentAdmitRowByFK_Discharge_Admit(0), Dignosis, BP, Weight, TreatduringAdd, Fundascopy, Bloodgroup, HB, PCV, ESR, WBC, Diff, P, L, M, E, Urine, Stool, Sputam, Urea, Creatinnie, SugarF, SugarPP, Cholest, Lipid, ProtainT, ProtainA, ProtainG, ESF, Bacteriology, Rediology, ECG, Treatmentdischarge, Specialinvestigation, LetterRefDoc, Age}
            rowDischargeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDischargeRow)
            Return rowDischargeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDischargeID(ByVal DischargeID As Integer) As DischargeRow
            Return CType(Me.Rows.Find(New Object() {DischargeID}),DischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DischargeDataTable = CType(MyBase.Clone,DischargeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DischargeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDischargeID = MyBase.Columns("DischargeID")
            Me.columnDisDate = MyBase.Columns("DisDate")
            Me.columndtime = MyBase.Columns("dtime")
            Me.columnAdmitID = MyBase.Columns("AdmitID")
            Me.columnDignosis = MyBase.Columns("Dignosis")
            Me.columnBP = MyBase.Columns("BP")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnTreatduringAdd = MyBase.Columns("TreatduringAdd")
            Me.columnFundascopy = MyBase.Columns("Fundascopy")
            Me.columnBloodgroup = MyBase.Columns("Bloodgroup")
            Me.columnHB = MyBase.Columns("HB")
            Me.columnPCV = MyBase.Columns("PCV")
            Me.columnESR = MyBase.Columns("ESR")
            Me.columnWBC = MyBase.Columns("WBC")
            Me.columnDiff = MyBase.Columns("Diff")
            Me.columnP = MyBase.Columns("P")
            Me.columnL = MyBase.Columns("L")
            Me.columnM = MyBase.Columns("M")
            Me.columnE = MyBase.Columns("E")
            Me.columnUrine = MyBase.Columns("Urine")
            Me.columnStool = MyBase.Columns("Stool")
            Me.columnSputam = MyBase.Columns("Sputam")
            Me.columnUrea = MyBase.Columns("Urea")
            Me.columnCreatinnie = MyBase.Columns("Creatinnie")
            Me.columnSugarF = MyBase.Columns("SugarF")
            Me.columnSugarPP = MyBase.Columns("SugarPP")
            Me.columnCholest = MyBase.Columns("Cholest")
            Me.columnLipid = MyBase.Columns("Lipid")
            Me.columnProtainT = MyBase.Columns("ProtainT")
            Me.columnProtainA = MyBase.Columns("ProtainA")
            Me.columnProtainG = MyBase.Columns("ProtainG")
            Me.columnESF = MyBase.Columns("ESF")
            Me.columnBacteriology = MyBase.Columns("Bacteriology")
            Me.columnRediology = MyBase.Columns("Rediology")
            Me.columnECG = MyBase.Columns("ECG")
            Me.columnTreatmentdischarge = MyBase.Columns("Treatmentdischarge")
            Me.columnSpecialinvestigation = MyBase.Columns("Specialinvestigation")
            Me.columnLetterRefDoc = MyBase.Columns("LetterRefDoc")
            Me.columnAge = MyBase.Columns("Age")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDischargeID = New Global.System.Data.DataColumn("DischargeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischargeID)
            Me.columnDisDate = New Global.System.Data.DataColumn("DisDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisDate)
            Me.columndtime = New Global.System.Data.DataColumn("dtime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtime)
            Me.columnAdmitID = New Global.System.Data.DataColumn("AdmitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmitID)
            Me.columnDignosis = New Global.System.Data.DataColumn("Dignosis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDignosis)
            Me.columnBP = New Global.System.Data.DataColumn("BP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnTreatduringAdd = New Global.System.Data.DataColumn("TreatduringAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatduringAdd)
            Me.columnFundascopy = New Global.System.Data.DataColumn("Fundascopy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundascopy)
            Me.columnBloodgroup = New Global.System.Data.DataColumn("Bloodgroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloodgroup)
            Me.columnHB = New Global.System.Data.DataColumn("HB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHB)
            Me.columnPCV = New Global.System.Data.DataColumn("PCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCV)
            Me.columnESR = New Global.System.Data.DataColumn("ESR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESR)
            Me.columnWBC = New Global.System.Data.DataColumn("WBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBC)
            Me.columnDiff = New Global.System.Data.DataColumn("Diff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiff)
            Me.columnP = New Global.System.Data.DataColumn("P", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP)
            Me.columnL = New Global.System.Data.DataColumn("L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnL)
            Me.columnM = New Global.System.Data.DataColumn("M", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM)
            Me.columnE = New Global.System.Data.DataColumn("E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE)
            Me.columnUrine = New Global.System.Data.DataColumn("Urine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrine)
            Me.columnStool = New Global.System.Data.DataColumn("Stool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStool)
            Me.columnSputam = New Global.System.Data.DataColumn("Sputam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSputam)
            Me.columnUrea = New Global.System.Data.DataColumn("Urea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrea)
            Me.columnCreatinnie = New Global.System.Data.DataColumn("Creatinnie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatinnie)
            Me.columnSugarF = New Global.System.Data.DataColumn("SugarF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugarF)
            Me.columnSugarPP = New Global.System.Data.DataColumn("SugarPP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugarPP)
            Me.columnCholest = New Global.System.Data.DataColumn("Cholest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCholest)
            Me.columnLipid = New Global.System.Data.DataColumn("Lipid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipid)
            Me.columnProtainT = New Global.System.Data.DataColumn("ProtainT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtainT)
            Me.columnProtainA = New Global.System.Data.DataColumn("ProtainA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtainA)
            Me.columnProtainG = New Global.System.Data.DataColumn("ProtainG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtainG)
            Me.columnESF = New Global.System.Data.DataColumn("ESF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESF)
            Me.columnBacteriology = New Global.System.Data.DataColumn("Bacteriology", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBacteriology)
            Me.columnRediology = New Global.System.Data.DataColumn("Rediology", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRediology)
            Me.columnECG = New Global.System.Data.DataColumn("ECG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECG)
            Me.columnTreatmentdischarge = New Global.System.Data.DataColumn("Treatmentdischarge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreatmentdischarge)
            Me.columnSpecialinvestigation = New Global.System.Data.DataColumn("Specialinvestigation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialinvestigation)
            Me.columnLetterRefDoc = New Global.System.Data.DataColumn("LetterRefDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetterRefDoc)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDischargeID}, true))
            Me.columnDischargeID.AutoIncrement = true
            Me.columnDischargeID.AllowDBNull = false
            Me.columnDischargeID.ReadOnly = true
            Me.columnDischargeID.Unique = true
            Me.columnDisDate.AllowDBNull = false
            Me.columndtime.AllowDBNull = false
            Me.columndtime.MaxLength = 50
            Me.columnAdmitID.AllowDBNull = false
            Me.columnDignosis.AllowDBNull = false
            Me.columnDignosis.MaxLength = 2147483647
            Me.columnBP.MaxLength = 50
            Me.columnWeight.MaxLength = 50
            Me.columnTreatduringAdd.MaxLength = 2147483647
            Me.columnFundascopy.MaxLength = 2147483647
            Me.columnBloodgroup.MaxLength = 50
            Me.columnHB.MaxLength = 50
            Me.columnPCV.MaxLength = 50
            Me.columnESR.MaxLength = 50
            Me.columnWBC.MaxLength = 50
            Me.columnDiff.MaxLength = 50
            Me.columnP.MaxLength = 50
            Me.columnL.MaxLength = 50
            Me.columnM.MaxLength = 50
            Me.columnE.MaxLength = 50
            Me.columnUrine.MaxLength = 50
            Me.columnStool.MaxLength = 50
            Me.columnSputam.MaxLength = 50
            Me.columnUrea.MaxLength = 50
            Me.columnCreatinnie.MaxLength = 50
            Me.columnSugarF.MaxLength = 50
            Me.columnSugarPP.MaxLength = 50
            Me.columnCholest.MaxLength = 50
            Me.columnLipid.MaxLength = 50
            Me.columnProtainT.MaxLength = 50
            Me.columnProtainA.MaxLength = 50
            Me.columnProtainG.MaxLength = 50
            Me.columnESF.MaxLength = 2147483647
            Me.columnBacteriology.MaxLength = 2147483647
            Me.columnRediology.MaxLength = 2147483647
            Me.columnECG.MaxLength = 2147483647
            Me.columnTreatmentdischarge.MaxLength = 2147483647
            Me.columnSpecialinvestigation.MaxLength = 2147483647
            Me.columnLetterRefDoc.MaxLength = 2147483647
            Me.columnAge.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDischargeRow() As DischargeRow
            Return CType(Me.NewRow,DischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DischargeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DischargeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DischargeRowChangedEvent) Is Nothing) Then
                RaiseEvent DischargeRowChanged(Me, New DischargeRowChangeEvent(CType(e.Row,DischargeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DischargeRowChangingEvent) Is Nothing) Then
                RaiseEvent DischargeRowChanging(Me, New DischargeRowChangeEvent(CType(e.Row,DischargeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DischargeRowDeletedEvent) Is Nothing) Then
                RaiseEvent DischargeRowDeleted(Me, New DischargeRowChangeEvent(CType(e.Row,DischargeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DischargeRowDeletingEvent) Is Nothing) Then
                RaiseEvent DischargeRowDeleting(Me, New DischargeRowChangeEvent(CType(e.Row,DischargeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDischargeRow(ByVal row As DischargeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As OPDDataSet = New OPDDataSet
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
            attribute2.FixedValue = "DischargeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDoctID As Global.System.Data.DataColumn
        
        Private columnDocName As Global.System.Data.DataColumn
        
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
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnJob As Global.System.Data.DataColumn
        
        Private columnEducation As Global.System.Data.DataColumn
        
        Private columnCaddress As Global.System.Data.DataColumn
        
        Private columnCcity As Global.System.Data.DataColumn
        
        Private columnCstate As Global.System.Data.DataColumn
        
        Private columnCzip As Global.System.Data.DataColumn
        
        Private columnCcountry As Global.System.Data.DataColumn
        
        Private columnCphonep As Global.System.Data.DataColumn
        
        Private columnCphonea As Global.System.Data.DataColumn
        
        Private columnCweb As Global.System.Data.DataColumn
        
        Private columnCemail As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnimage As Global.System.Data.DataColumn
        
        Private columnEntrydate As Global.System.Data.DataColumn
        
        Private columnLedgerID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocDB"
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
        Public ReadOnly Property DoctIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocName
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
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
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
        Public ReadOnly Property CaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CphonepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCphonep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CphoneaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCphonea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CwebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCweb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCemail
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocDBRow
            Get
                Return CType(Me.Rows(index),DocDBRow)
            End Get
        End Property
        
        Public Event DocDBRowChanging As DocDBRowChangeEventHandler
        
        Public Event DocDBRowChanged As DocDBRowChangeEventHandler
        
        Public Event DocDBRowDeleting As DocDBRowChangeEventHandler
        
        Public Event DocDBRowDeleted As DocDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocDBRow(ByVal row As DocDBRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
