' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine): Crystal
' Reports is a renderer that can't be had here. A report keeps the data handed to SetDataSource,
' and CrystalReportViewer shows that data in plain grids. No .rpt layout is read, so a report has
' no sections or parameter fields.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _dataSource As Object
        Private ReadOnly _dataDefinition As New DataDefinition
        Private ReadOnly _reportDefinition As New ReportDefinition
        Private ReadOnly _printOptions As New PrintOptions

        ''' <summary>The name of the report's layout resource.</summary>
        Public Overridable Property ResourceName() As String

        ''' <summary>Keeps the data (a DataSet, DataTable or DataView) that the report shows.</summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            _dataSource = dataSource
        End Sub

        ''' <summary>Releases the report: it keeps no data after this.</summary>
        Public Sub Close()
            _dataSource = Nothing
        End Sub

        Friend ReadOnly Property DataSource() As Object
            Get
                Return _dataSource
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property
    End Class

    ''' <summary>The base of the typed report classes.</summary>
    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class Section
        Public Property Name() As String
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields() As New List(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New List(Of Section)
    End Class

    Public Class PrintOptions
        Public Property PaperSize() As CrystalDecisions.Shared.PaperSize
    End Class

End Namespace
