' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms), which can't
' be had here. For its ReportSource it shows each non-empty table of the report's data, one under
' the other, as a title and a read-only grid of the rows, so what the program filled can be read
' on screen.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Page As New Panel
        Private _reportSource As Object

        Public Sub New()
            Page.Dock = DockStyle.Fill
            Page.AutoScroll = True
            Controls.Add(Page)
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
                Page.Controls.Clear()
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Return
                Dim data As Object = report.DataSource
                If TypeOf data Is DataSet Then
                    For Each table As DataTable In CType(data, DataSet).Tables
                        If table.Rows.Count > 0 Then AddGrid(table.TableName, table, table.Rows.Count)
                    Next
                ElseIf TypeOf data Is DataView Then
                    If CType(data, DataView).Count > 0 Then AddGrid(CType(data, DataView).Table.TableName, data, CType(data, DataView).Count)
                ElseIf TypeOf data Is DataTable Then
                    If CType(data, DataTable).Rows.Count > 0 Then AddGrid(CType(data, DataTable).TableName, data, CType(data, DataTable).Rows.Count)
                End If
            End Set
        End Property

        ' Each table goes below the ones before it: BringToFront makes it the last to be docked.
        Private Sub AddGrid(ByVal title As String, ByVal rows As Object, ByVal count As Integer)
            Dim caption As New Label
            caption.Text = title
            caption.Font = New Drawing.Font(Font, Drawing.FontStyle.Bold)
            caption.Dock = DockStyle.Top
            Page.Controls.Add(caption)
            caption.BringToFront()
            Dim grid As New DataGridView
            grid.Dock = DockStyle.Top
            grid.Height = grid.ColumnHeadersHeight + Math.Min(count, 12) * grid.RowTemplate.Height + 20
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            ' Cells that cannot be shown (pictures stored as bytes) stay blank instead of raising a dialog.
            AddHandler grid.DataError, Sub(sender As Object, e As DataGridViewDataErrorEventArgs) e.ThrowException = False
            Page.Controls.Add(grid)
            grid.BringToFront()
            grid.DataSource = rows
        End Sub
    End Class

End Namespace
