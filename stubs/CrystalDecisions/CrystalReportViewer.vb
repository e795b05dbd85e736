' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms), which can't
' be had here. For its ReportSource it shows a tab per non-empty table of the report's data, each
' a read-only grid of the rows, so what the program filled can be read on screen.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Tabs As New TabControl
        Private _reportSource As Object

        Public Sub New()
            Tabs.Dock = DockStyle.Fill
            Controls.Add(Tabs)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property DisplayStatusBar() As Boolean
        Public Property SelectionFormula() As String
        Public Property ShowGroupTreeButton() As Boolean
        Public Property ShowRefreshButton() As Boolean
        Public Property ViewTimeSelectionFormula() As String

        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Tabs.TabPages.Clear()
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Return
                Dim data As Object = report.DataSource
                If TypeOf data Is DataSet Then
                    For Each table As DataTable In CType(data, DataSet).Tables
                        If table.Rows.Count > 0 Then AddGrid(table.TableName, table)
                    Next
                ElseIf TypeOf data Is DataView Then
                    If CType(data, DataView).Count > 0 Then AddGrid(CType(data, DataView).Table.TableName, data)
                ElseIf TypeOf data Is DataTable Then
                    If CType(data, DataTable).Rows.Count > 0 Then AddGrid(CType(data, DataTable).TableName, data)
                End If
            End Set
        End Property

        Private Sub AddGrid(ByVal title As String, ByVal rows As Object)
            Dim grid As New DataGridView
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            ' Cells that cannot be shown (pictures stored as bytes) stay blank instead of raising a dialog.
            AddHandler grid.DataError, Sub(sender As Object, e As DataGridViewDataErrorEventArgs) e.ThrowException = False
            grid.DataSource = rows
            Dim page As New TabPage(title)
            page.Controls.Add(grid)
            Tabs.TabPages.Add(page)
        End Sub
    End Class

End Namespace
