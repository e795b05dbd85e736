Option Strict Off
Option Explicit On

Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FTdesignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event FTdesignRowChanged As FTdesignRowChangeEventHandler
        
        Public Event FTdesignRowDeleting As FTdesignRowChangeEventHandler
        
        Public Event FTdesignRowDeleted As FTdesignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFTdesignRow(ByVal row As FTdesignRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFTdesignRow(ByVal parentFHdesignRowByFK_FTdesign_FHdesign As FHdesignRow, ByVal FTName As String, ByVal TDesc As String) As FTdesignRow
            Dim rowFTdesignRow As FTdesignRow = CType(Me.NewRow,FTdesignRow)
            Dim columnValuesArray() As Object = New Object() {parentFHdesignRowByFK_FTdesign_FHdesign(0), Nothing, FTName, TDesc}
            rowFTdesignRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFTdesignRow)
            Return rowFTdesignRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFTTitleID(ByVal FTTitleID As Integer) As FTdesignRow
            Return CType(Me.Rows.Find(New Object() {FTTitleID}),FTdesignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FTdesignDataTable = CType(MyBase.Clone,FTdesignDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FTdesignDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFHHeadID = MyBase.Columns("FHHeadID")
            Me.columnFTTitleID = MyBase.Columns("FTTitleID")
            Me.columnFTName = MyBase.Columns("FTName")
            Me.columnTDesc = MyBase.Columns("TDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFHHeadID = New Global.System.Data.DataColumn("FHHeadID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFHHeadID)
            Me.columnFTTitleID = New Global.System.Data.DataColumn("FTTitleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTTitleID)
            Me.columnFTName = New Global.System.Data.DataColumn("FTName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTName)
            Me.columnTDesc = New Global.System.Data.DataColumn("TDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFTTitleID}, true))
            Me.columnFHHeadID.AllowDBNull = false
            Me.columnFTTitleID.AutoIncrement = true
            Me.columnFTTitleID.AllowDBNull = false
            Me.columnFTTitleID.ReadOnly = true
            Me.columnFTTitleID.Unique = true
            Me.columnFTName.AllowDBNull = false
            Me.columnFTName.MaxLength = 50
            Me.columnTDesc.AllowDBNull = false
            Me.columnTDesc.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFTdesignRow() As FTdesignRow
            Return CType(Me.NewRow,FTdesignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FTdesignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FTdesignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FTdesignRowChangedEvent) Is Nothing) Then
                RaiseEvent FTdesignRowChanged(Me, New FTdesignRowChangeEvent(CType(e.Row,FTdesignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FTdesignRowChangingEvent) Is Nothing) Then
                RaiseEvent FTdesignRowChanging(Me, New FTdesignRowChangeEvent(CType(e.Row,FTdesignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FTdesignRowDeletedEvent) Is Nothing) Then
                RaiseEvent FTdesignRowDeleted(Me, New FTdesignRowChangeEvent(CType(e.Row,FTdesignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FTdesignRowDeletingEvent) Is Nothing) Then
                RaiseEvent FTdesignRowDeleting(Me, New FTdesignRowChangeEvent(CType(e.Row,FTdesignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFTdesignRow(ByVal row As FTdesignRow)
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
            attribute2.FixedValue = "FTdesignDataTable"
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
    Partial Public Class GExamDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGEID As Global.System.Data.DataColumn
        
        Private columnOPDID As Global.System.Data.DataColumn
        
        Private columnVisitDate As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnBuild As Global.System.Data.DataColumn
        
        Private columnOedema As Global.System.Data.DataColumn
        
        Private columnLymphadenopathy As Global.System.Data.DataColumn
        
        Private columnNutritional As Global.System.Data.DataColumn
        
        Private columnPallar As Global.System.Data.DataColumn
        
        Private columnStigmata As Global.System.Data.DataColumn
        
        Private columnAppearance As Global.System.Data.DataColumn
        
        Private columnBlood As Global.System.Data.DataColumn
        
        Private columnTempreture As Global.System.Data.DataColumn
        
        Private columnPule As Global.System.Data.DataColumn
        
        Private columnRespiration As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GExamDB"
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
        Public ReadOnly Property GEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuild
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OedemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOedema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LymphadenopathyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLymphadenopathy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NutritionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNutritional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PallarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPallar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StigmataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStigmata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppearanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppearance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempretureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempreture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RespirationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespiration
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GExamDBRow
            Get
                Return CType(Me.Rows(index),GExamDBRow)
            End Get
        End Property
        
        Public Event GExamDBRowChanging As GExamDBRowChangeEventHandler
        
        Public Event GExamDBRowChanged As GExamDBRowChangeEventHandler
        
        Public Event GExamDBRowDeleting As GExamDBRowChangeEventHandler
        
        Public Event GExamDBRowDeleted As GExamDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGExamDBRow(ByVal row As GExamDBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGExamDBRow(ByVal parentOPDDBRowByFK_GExamDB_OPDDB As OPDDBRow, ByVal VisitDate As Date, ByVal Height As String, ByVal Weight As String, ByVal Build As String, ByVal Oedema As String, ByVal Lymphadenopathy As String, ByVal Nutritional As String, ByVal Pallar As String, ByVal Stigmata As String, ByVal Appearance As String, ByVal Blood As String, ByVal Tempreture As String, ByVal Pule As String, ByVal Respiration As String) As GExamDBRow
            Dim rowGExamDBRow As GExamDBRow = CType(Me.NewRow,GExamDBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentOPDDBRowByFK_GExamDB_OPDDB(0), VisitDate, Height, Weight, Build, Oedema, Lymphadenopathy, Nutritional, Pallar, Stigmata, Appearance, Blood, Tempreture, Pule, Respiration}
            rowGExamDBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGExamDBRow)
            Return rowGExamDBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGEID(ByVal GEID As Integer) As GExamDBRow
            Return CType(Me.Rows.Find(New Object() {GEID}),GExamDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GExamDBDataTable = CType(MyBase.Clone,GExamDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GExamDBDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGEID = MyBase.Columns("GEID")
            Me.columnOPDID = MyBase.Columns("OPDID")
            Me.columnVisitDate = MyBase.Columns("VisitDate")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnBuild = MyBase.Columns("Build")
            Me.columnOedema = MyBase.Columns("Oedema")
            Me.columnLymphadenopathy = MyBase.Columns("Lymphadenopathy")
            Me.columnNutritional = MyBase.Columns("Nutritional")
            Me.columnPallar = MyBase.Columns("Pallar")
            Me.columnStigmata = MyBase.Columns("Stigmata")
            Me.columnAppearance = MyBase.Columns("Appearance")
            Me.columnBlood = MyBase.Columns("Blood")
            Me.columnTempreture = MyBase.Columns("Tempreture")
            Me.columnPule = MyBase.Columns("Pule")
            Me.columnRespiration = MyBase.Columns("Respiration")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnGEID = New Global.System.Data.DataColumn("GEID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEID)
            Me.columnOPDID = New Global.System.Data.DataColumn("OPDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPDID)
            Me.columnVisitDate = New Global.System.Data.DataColumn("VisitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitDate)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnBuild = New Global.System.Data.DataColumn("Build", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuild)
            Me.columnOedema = New Global.System.Data.DataColumn("Oedema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOedema)
            Me.columnLymphadenopathy = New Global.System.Data.DataColumn("Lymphadenopathy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLymphadenopathy)
            Me.columnNutritional = New Global.System.Data.DataColumn("Nutritional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritional)
            Me.columnPallar = New Global.System.Data.DataColumn("Pallar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPallar)
            Me.columnStigmata = New Global.System.Data.DataColumn("Stigmata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStigmata)
            Me.columnAppearance = New Global.System.Data.DataColumn("Appearance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppearance)
            Me.columnBlood = New Global.System.Data.DataColumn("Blood", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlood)
            Me.columnTempreture = New Global.System.Data.DataColumn("Tempreture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempreture)
            Me.columnPule = New Global.System.Data.DataColumn("Pule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPule)
            Me.columnRespiration = New Global.System.Data.DataColumn("Respiration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespiration)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGEID}, true))
            Me.columnGEID.AutoIncrement = true
            Me.columnGEID.AllowDBNull = false
            Me.columnGEID.ReadOnly = true
            Me.columnGEID.Unique = true
            Me.columnOPDID.AllowDBNull = false
            Me.columnVisitDate.AllowDBNull = false
            Me.columnHeight.MaxLength = 50
            Me.columnWeight.MaxLength = 50
            Me.columnBuild.MaxLength = 50
            Me.columnOedema.MaxLength = 50
            Me.columnLymphadenopathy.MaxLength = 50
            Me.columnNutritional.MaxLength = 50
            Me.columnPallar.MaxLength = 50
            Me.columnStigmata.MaxLength = 50
            Me.columnAppearance.MaxLength = 50
            Me.columnBlood.MaxLength = 50
            Me.columnTempreture.MaxLength = 50
            Me.columnPule.MaxLength = 50
            Me.columnRespiration.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGExamDBRow() As GExamDBRow
            Return CType(Me.NewRow,GExamDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GExamDBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GExamDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GExamDBRowChangedEvent) Is Nothing) Then
                RaiseEvent GExamDBRowChanged(Me, New GExamDBRowChangeEvent(CType(e.Row,GExamDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GExamDBRowChangingEvent) Is Nothing) Then
                RaiseEvent GExamDBRowChanging(Me, New GExamDBRowChangeEvent(CType(e.Row,GExamDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GExamDBRowDeletedEvent) Is Nothing) Then
                RaiseEvent GExamDBRowDeleted(Me, New GExamDBRowChangeEvent(CType(e.Row,GExamDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GExamDBRowDeletingEvent) Is Nothing) Then
                RaiseEvent GExamDBRowDeleting(Me, New GExamDBRowChangeEvent(CType(e.Row,GExamDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGExamDBRow(ByVal row As GExamDBRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
