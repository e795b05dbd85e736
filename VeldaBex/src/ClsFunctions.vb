''' <summary>
''' Functions that the forms share.
''' </summary>
Public Class ClsFunctions
    ''' <summary>
    ''' Opens the report viewer on the report named by rptName (one of the cases of ReportView's
    ''' Load). A new viewer is made each time, since it reads sSelect only when it loads.
    ''' </summary>
    Public Sub setReportViewer(ByVal rptName As String)
        ReportView.sSelect = rptName
        Using rv As New ReportView
            rv.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Search text made literal inside a quoted LIKE pattern of a row filter: [, ], * and % are
    ''' bracketed and a quote is doubled, so O'[1] becomes O''[[]1[]].
    ''' </summary>
    Public Shared Function EscapeLike(ByVal text As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(text, "[\[\]*%]", "[$0]").Replace("'", "''")
    End Function
End Class
