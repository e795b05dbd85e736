Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CRRoundnoteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "CRRoundnoteDataTable"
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
    Partial Public Class DischargereportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDischargeID As Global.System.Data.DataColumn
        
        Private columnDisDate As Global.System.Data.DataColumn
        
        Private columndtime As Global.System.Data.DataColumn
        
        Private columnAdmitID As Global.System.Data.DataColumn
        
        Private columnDignosis As Global.System.Data.DataColumn
        
        Private columnBP As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnTreatduringAdd As Global.System.Data.DataColumn
        
        Private columnFundascopy As Global.System.Data.DataColumn
        
        Private columnBloodgroup As Global.System.Data.DataColumn
        
        Private columnHB As Global.System.Data.DataColumn
        
        Private columnPCV As Global.System.Data.DataColumn
        
        Private columnESR As Global.System.Data.DataColumn
        
        Private columnWBC As Global.System.Data.DataColumn
        
        Private columnDiff As Global.System.Data.DataColumn
        
        Private columnP As Global.System.Data.DataColumn
        
        Private columnL As Global.System.Data.DataColumn
        
        Private columnM As Global.System.Data.DataColumn
        
        Private columnE As Global.System.Data.DataColumn
        
        Private columnUrine As Global.System.Data.DataColumn
        
        Private columnStool As Global.System.Data.DataColumn
        
        Private columnSputam As Global.System.Data.DataColumn
        
        Private columnUrea As Global.System.Data.DataColumn
        
        Private columnCreatinnie As Global.System.Data.DataColumn
        
        Private columnSugarF As Global.System.Data.DataColumn
        
        Private columnSugarPP As Global.System.Data.DataColumn
        
        Private columnCholest As Global.System.Data.DataColumn
        
        Private columnLipid As Global.System.Data.DataColumn
        
        Private columnProtainT As Global.System.Data.DataColumn
        
        Private columnProtainA As Global.System.Data.DataColumn
        
        Private columnProtainG As Global.System.Data.DataColumn
        
        Private columnESF As Global.System.Data.DataColumn
        
        Private columnBacteriology As Global.System.Data.DataColumn
        
        Private columnRediology As Global.System.Data.DataColumn
        
        Private columnECG As Global.System.Data.DataColumn
        
        Private columnTreatmentdischarge As Global.System.Data.DataColumn
        
        Private columnSpecialinvestigation As Global.System.Data.DataColumn
        
        Private columnLetterRefDoc As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dischargereport"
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
        Public ReadOnly Property DischargeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDischargeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdmitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdmitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DignosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDignosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatduringAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatduringAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FundascopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundascopy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodgroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodgroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UrineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SputamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSputam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatinnieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatinnie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SugarFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SugarPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LipidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLipid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtainTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtainT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtainAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtainA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtainGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtainG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BacteriologyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBacteriology
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RediologyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRediology
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatmentdischargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatmentdischarge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialinvestigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialinvestigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LetterRefDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetterRefDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DischargereportRow
            Get
                Return CType(Me.Rows(index),DischargereportRow)
            End Get
        End Property
        
        Public Event DischargereportRowChanging As DischargereportRowChangeEventHandler
        
        Public Event DischargereportRowChanged As DischargereportRowChangeEventHandler
        
        Public Event DischargereportRowDeleting As DischargereportRowChangeEventHandler
        
        Public Event DischargereportRowDeleted As DischargereportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDischargereportRow(ByVal row As DischargereportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDischargereportRow( _
                    ByVal DisDate As Date,  _
                    ByVal dtime As String,  _
                    ByVal AdmitID As Integer,  _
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
                    ByVal Age As String) As DischargereportRow
            Dim rowDischargereportRow As DischargereportRow = CType(Me.NewRow,DischargereportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DisDate, dtime, AdmitID, Dignosis, BP, Weight, TreatduringAdd, Fundascopy, Bloodgroup, HB, PCV, ESR, WBC, Diff, P, L, M, E, Urine, Stool, Sputam, Urea, Creatinnie, SugarF, SugarPP, Cholest, Lipid, ProtainT, ProtainA, ProtainG, ESF, Bacteriology, Rediology, ECG, Treatmentdischarge, Specialinvestigation, LetterRefDoc, Age}
            rowDischargereportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDischargereportRow)
            Return rowDischargereportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDischargeID(ByVal DischargeID As Integer) As DischargereportRow
            Return CType(Me.Rows.Find(New Object() {DischargeID}),DischargereportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DischargereportDataTable = CType(MyBase.Clone,DischargereportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DischargereportDataTable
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
        Public Function NewDischargereportRow() As DischargereportRow
            Return CType(Me.NewRow,DischargereportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DischargereportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DischargereportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DischargereportRowChangedEvent) Is Nothing) Then
                RaiseEvent DischargereportRowChanged(Me, New DischargereportRowChangeEvent(CType(e.Row,DischargereportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DischargereportRowChangingEvent) Is Nothing) Then
                RaiseEvent DischargereportRowChanging(Me, New DischargereportRowChangeEvent(CType(e.Row,DischargereportRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
