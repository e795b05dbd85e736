Partial Public Class OPDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FDTDrugTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstructionNull()
            Me(Me.tableFDTDrugType.InstructionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFDTDrugType.DrugDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugDescriptionNull()
            Me(Me.tableFDTDrugType.DrugDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FHdesignRow
        Inherits Global.System.Data.DataRow
        
        Private tableFHdesign As FHdesignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFHdesign = CType(Me.Table,FHdesignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FHHeadID() As Integer
            Get
                Return CType(Me(Me.tableFHdesign.FHHeadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFHdesign.FHHeadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HName() As String
            Get
                Return CType(Me(Me.tableFHdesign.HNameColumn),String)
            End Get
            Set
                Me(Me.tableFHdesign.HNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableFHdesign.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableFHdesign.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeID() As Integer
            Get
                Return CType(Me(Me.tableFHdesign.TypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFHdesign.TypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFTdesignRows() As FTdesignRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FTdesign_FHdesign")),FTdesignRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FTdesignRow
        Inherits Global.System.Data.DataRow
        
        Private tableFTdesign As FTdesignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFTdesign = CType(Me.Table,FTdesignDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FHHeadID() As Integer
            Get
                Return CType(Me(Me.tableFTdesign.FHHeadIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFTdesign.FHHeadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTTitleID() As Integer
            Get
                Return CType(Me(Me.tableFTdesign.FTTitleIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFTdesign.FTTitleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTName() As String
            Get
                Return CType(Me(Me.tableFTdesign.FTNameColumn),String)
            End Get
            Set
                Me(Me.tableFTdesign.FTNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TDesc() As String
            Get
                Return CType(Me(Me.tableFTdesign.TDescColumn),String)
            End Get
            Set
                Me(Me.tableFTdesign.TDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FHdesignRow() As FHdesignRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FTdesign_FHdesign")),FHdesignRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FTdesign_FHdesign"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GExamDBRow
        Inherits Global.System.Data.DataRow
        
        Private tableGExamDB As GExamDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGExamDB = CType(Me.Table,GExamDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GEID() As Integer
            Get
                Return CType(Me(Me.tableGExamDB.GEIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGExamDB.GEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableGExamDB.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGExamDB.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As Date
            Get
                Return CType(Me(Me.tableGExamDB.VisitDateColumn),Date)
            End Get
            Set
                Me(Me.tableGExamDB.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Build() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.BuildColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Build' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.BuildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Oedema() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.OedemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oedema' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.OedemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lymphadenopathy() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.LymphadenopathyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lymphadenopathy' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.LymphadenopathyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nutritional() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.NutritionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nutritional' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.NutritionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pallar() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.PallarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pallar' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.PallarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stigmata() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.StigmataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stigmata' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.StigmataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Appearance() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.AppearanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Appearance' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.AppearanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Blood() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.BloodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Blood' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.BloodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tempreture() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.TempretureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tempreture' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.TempretureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pule() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.PuleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pule' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.PuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Respiration() As String
            Get
                Try 
                    Return CType(Me(Me.tableGExamDB.RespirationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respiration' in table 'GExamDB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGExamDB.RespirationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDDBRow() As OPDDBRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GExamDB_OPDDB")),OPDDBRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GExamDB_OPDDB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableGExamDB.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableGExamDB.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuildNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.BuildColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuildNull()
            Me(Me.tableGExamDB.BuildColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOedemaNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.OedemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOedemaNull()
            Me(Me.tableGExamDB.OedemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLymphadenopathyNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.LymphadenopathyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLymphadenopathyNull()
            Me(Me.tableGExamDB.LymphadenopathyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNutritionalNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.NutritionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNutritionalNull()
            Me(Me.tableGExamDB.NutritionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPallarNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.PallarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPallarNull()
            Me(Me.tableGExamDB.PallarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStigmataNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.StigmataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStigmataNull()
            Me(Me.tableGExamDB.StigmataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppearanceNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.AppearanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppearanceNull()
            Me(Me.tableGExamDB.AppearanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.BloodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodNull()
            Me(Me.tableGExamDB.BloodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempretureNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.TempretureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempretureNull()
            Me(Me.tableGExamDB.TempretureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuleNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.PuleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuleNull()
            Me(Me.tableGExamDB.PuleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespirationNull() As Boolean
            Return Me.IsNull(Me.tableGExamDB.RespirationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespirationNull()
            Me(Me.tableGExamDB.RespirationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IDGeneratorRow
        Inherits Global.System.Data.DataRow
        
        Private tableIDGenerator As IDGeneratorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIDGenerator = CType(Me.Table,IDGeneratorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocID() As Integer
            Get
                Return CType(Me(Me.tableIDGenerator.DocIDColumn),Integer)
            End Get
            Set
                Me(Me.tableIDGenerator.DocIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIDGenerator.DocNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocName' in table 'IDGenerator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIDGenerator.DocNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIDGenerator.NextNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextNo' in table 'IDGenerator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIDGenerator.NextNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocNameNull() As Boolean
            Return Me.IsNull(Me.tableIDGenerator.DocNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocNameNull()
            Me(Me.tableIDGenerator.DocNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextNoNull() As Boolean
            Return Me.IsNull(Me.tableIDGenerator.NextNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextNoNull()
            Me(Me.tableIDGenerator.NextNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvItems As InvItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvItems = CType(Me.Table,InvItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvID() As Integer
            Get
                Return CType(Me(Me.tableInvItems.InvIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvItems.InvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceID() As Integer
            Get
                Return CType(Me(Me.tableInvItems.InvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvItems.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApartID() As Integer
            Get
                Return CType(Me(Me.tableInvItems.ApartIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvItems.ApartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Return CType(Me(Me.tableInvItems.RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvItems.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tableInvItems.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvItems.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Return CType(Me(Me.tableInvItems.DiscountColumn),Decimal)
            End Get
            Set
                Me(Me.tableInvItems.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ldate() As Date
            Get
                Return CType(Me(Me.tableInvItems.LdateColumn),Date)
            End Get
            Set
                Me(Me.tableInvItems.LdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceRow() As InvoiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InvItems_Invoice")),InvoiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InvItems_Invoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceAbillparticularRow() As InvoiceAbillparticularRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InvItems_InvoiceAbillparticular")),InvoiceAbillparticularRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InvItems_InvoiceAbillparticular"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvLABRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvLAB As InvLABDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvLAB = CType(Me.Table,InvLABDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVLABID() As Integer
            Get
                Return CType(Me(Me.tableInvLAB.INVLABIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvLAB.INVLABIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPDID() As Integer
            Get
                Return CType(Me(Me.tableInvLAB.OPDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvLAB.OPDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabName() As String
            Get
                Return CType(Me(Me.tableInvLAB.LabNameColumn),String)
            End Get
            Set
                Me(Me.tableInvLAB.LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvLAB.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'InvLAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvLAB.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableInvLAB.CityColumn),String)
            End Get
            Set
                Me(Me.tableInvLAB.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvLAB.PinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin' in table 'InvLAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvLAB.PinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvLAB.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'InvLAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvLAB.PhoneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
