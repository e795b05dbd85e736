Public Class ReportTests
    <Fact>
    Public Sub PatientListPrintShowsThePatientInTheViewer()
        Dim name As String = "Rpt " & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim patients As New AdminPassControle.OPDDataSet.PatientDBDataTable
        Dim row As DataRow = patients.NewRow()
        row("PName") = name
        row("LedgerID") = 0
        patients.Rows.Add(row)
        Dim adapter As New VeldaBex.OPDDataSetTableAdapters.PatientDBTableAdapter
        adapter.Update(patients)

        Dim list = VeldaBex.My.MyProject.Forms.Patientslist
        list.Show()
        ' The viewer opens as a dialog: a timer reads its grids and closes it.
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim viewer = Application.OpenForms.OfType(Of VeldaBex.ReportView)().FirstOrDefault()
                If viewer Is Nothing Then Return
                timer.Stop()
                For Each grid In Descendants(viewer).OfType(Of DataGridView)()
                    For Each r As DataGridViewRow In grid.Rows
                        seen.AddRange(r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.FormattedValue)))
                    Next
                Next
                viewer.Close()
            End Sub
        timer.Start()
        list.PrintToolStripButton.PerformClick()
        timer.Dispose()
        list.Hide()
        Assert.Contains(name, seen)
    End Sub

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function
End Class
