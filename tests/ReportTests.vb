Imports System.Data.SqlClient

Public Class ReportTests
    ' The OPD paper: RInput takes the OPD number and opens the viewer on that visit's patient.
    <Fact>
    Public Sub OPDPaperShowsThePatientOfTheVisit()
        Dim name As String = "Rpt " & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim opd As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', @p0, @p1, 0)", name, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
        End Using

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
        VeldaBex.glob.FD = 1
        Dim ask As New VeldaBex.RInput
        ask.Show()
        ask.Ename.Text = CStr(opd)
        ask.Button1.PerformClick()
        timer.Dispose()
        Assert.Contains(name, seen)
    End Sub

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function
End Class
