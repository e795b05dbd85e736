' Stand-in for the Crystal Reports shared types (CrystalDecisions.Shared), which can't be had
' here. Only what the program names: the paper size the prescription sets, the parameter field
' type of the report classes, and the types the cached-report wrapper names.
Namespace CrystalDecisions.[Shared]

    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperStatement = 6
    End Enum

    ''' <summary>A report parameter. The stand-in's reports have none, since no layout is loaded.</summary>
    Public Interface IParameterField
        ReadOnly Property Name() As String
    End Interface

    ''' <summary>Named only as the owner type of a toolbox bitmap attribute.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>The request that a cached report is made for.</summary>
    Public Class RequestContext
    End Class

End Namespace
