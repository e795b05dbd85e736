Imports System.Data.SqlClient

''' <summary>
''' Tests that seed rows straight into the OPD database, trigger a print from a form, and check
''' which data rows the report viewer shows. Printed starts a polling timer before running the print
''' action. Because the viewer is modal, that action blocks until a tick finds the ReportView,
''' copies the rows bound to every grid inside it, and closes it. Descendants walks the viewer's
''' whole control tree, so grids nested in panels or tabs are also read. Assertions then compare
''' those rows with IDs or names the test inserted.
''' </summary>
Public Class ReportTests
    ' The OPD paper: RInput takes the OPD number and opens the viewer on that visit's patient.
    <Fact>
    Public Sub OPDPaperShowsThePatientOfTheVisit()
        ' A random suffix keeps the patient name unique, so the assertion cannot be met by a row
        ' left from an earlier run.
        Dim name As String = "Rpt " & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim opd As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', @p0, @p1, 0)", name, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
        End Using

        VeldaBex.glob.FD = 1
        Dim ask As New VeldaBex.RInput
        ask.Show()
        ask.Ename.Text = CStr(opd)
        ' The test passes if any row in any of the viewer's grids holds the name as one of its
        ' field values.
        Assert.Contains(Printed(AddressOf ask.Button1.PerformClick), Function(r) r.ItemArray.Contains(name))
    End Sub

    ' The lists' Print buttons show the list's own rows; the discharge list, before a row is clicked,
    ' prints its first discharge with that discharge's own admission.
    <Fact>
    Public Sub ListPrintsShowTheListsRows()
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Listed', @p0, 0)", Date.Today)
            Dim opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
            ' Two admissions and the second discharged, so the discharge's AdmitID is not the list's row count.
            Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '11:00', '', 'General', 0)", opd, Date.Today)
            Dim admit = Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '11:00', '', 'General', 0)", opd, Date.Today)
            Insert(cn, "INSERT INTO Discharge (DisDate, dtime, AdmitID, Dignosis) VALUES (@p0, '09:00', @p1, '')", Date.Today, admit)
        End Using
        Dim forms = VeldaBex.My.MyProject.Forms
        ' Turns rows into a list of one integer column, so the comparisons below check order and
        ' count as well as the values.
        Dim ids = Function(rows As IEnumerable(Of DataRow), column As String) rows.Select(Function(r) CInt(r(column))).ToList()

        forms.MDIParent1.UndoToolStripMenuItem.PerformClick()
        ' The expected IDs come from the table's DefaultView, so any sort or filter the form
        ' applies to its list is part of the comparison.
        Dim visits = forms.OPDList.DS.OPDDis.DefaultView.Cast(Of DataRowView).Select(Function(v) v.Row)
        Assert.Equal(ids(visits, "OPDID"), ids(Printed(AddressOf forms.OPDList.PrintToolStripButton.PerformClick), "OPDID"))
        forms.MDIParent1.InventoryToolStripMenuItem.PerformClick()
        Dim admissions = forms.Admit.DS.Admitview.DefaultView.Cast(Of DataRowView).Select(Function(v) v.Row)
        Assert.Equal(ids(admissions, "AdmitID"), ids(Printed(AddressOf forms.Admit.PrintToolStripButton.PerformClick), "AdmitID"))
        forms.MDIParent1.DischargeToolStripMenuItem1.PerformClick()
        ' Cell (1, 0) is the second column of the grid's first row, read as the discharge's
        ' AdmitID.
        Dim first As Integer = CInt(forms.Dislist.DataGridView1.Item(1, 0).Value)
        ' Leaving out the clinic information rows, exactly two rows must be printed, each carrying
        ' that same AdmitID.
        Assert.Equal({first, first}, ids(Printed(AddressOf forms.Dislist.PrintToolStripButton.PerformClick).Where(Function(r) r.Table.TableName <> "ClinicInformtion"), "AdmitID"))
        forms.OPDList.Close() : forms.Admit.Close() : forms.Dislist.Close()
    End Sub

    ' An IPD bill prints the admission it is for: the patient's latest admission on or before the bill's date.
    <Fact>
    Public Sub IPDBillPrintsItsAdmission()
        Dim admits As New List(Of Integer)
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim ledger = Insert(cn, "INSERT INTO Ledgers (LedgerName, LedGroupID) VALUES ('Billed', 26)")
            Dim patient = Insert(cn, "INSERT INTO PatientDB (PName, Entrydate, LedgerID) VALUES ('Billed', @p0, @p1)", Date.Today, ledger)
            ' Admissions fall 20, 10 and 2 days back and the bill 5 days back, so the admission 10
            ' days back, admits(1), is the only one expected.
            For Each d In {-20, -10, -2}
                Dim opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today.AddDays(d))
                admits.Add(Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '11:00', '', 'General', 0)", opd, Date.Today.AddDays(d)))
            Next
            Dim trans = Insert(cn, "INSERT INTO Transactions (DocNo, TransDate, VouType) VALUES ('1', @p0, 'Admit_Bill')", Date.Today.AddDays(-5))
            ' The invoice ID goes into the shared glob.od before setReportViewer runs, since the
            ' test gives it no other input.
            VeldaBex.glob.od = Insert(cn, "INSERT INTO Invoice (TransID, LastModifiedDate, Tax, Discount, Amount, Remark, Other, LedID, ALedID) VALUES (@p0, @p1, 0, 0, 0, '', 0, @p2, 2)", trans, Date.Today.AddDays(-5).AddHours(9), ledger)
        End Using
        Dim shown = Printed(Sub() Call New VeldaBex.ClsFunctions().setReportViewer("ABillReport"))
        ' Only rows from the AdmitReportviewforprint table are checked, and there must be exactly
        ' one.
        Assert.Equal({admits(1)}, shown.Where(Function(r) r.Table.TableName = "AdmitReportviewforprint").Select(Function(r) CInt(r("AdmitID"))))
    End Sub

    ' Does the print and returns the rows its viewer shows: the viewer is a dialog, so a timer reads its grids and closes it.
    Private Shared Function Printed(ByVal print As Action) As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                ' If the viewer has not opened yet, the tick returns and the timer fires again 300
                ' ms later.
                Dim viewer = Application.OpenForms.OfType(Of VeldaBex.ReportView)().FirstOrDefault()
                If viewer Is Nothing Then Return
                ' Stopping first means the grids are read at most once, even if another tick
                ' arrives before the viewer is gone.
                timer.Stop()
                For Each grid In Descendants(viewer).OfType(Of DataGridView)()
                    rows.AddRange(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView).Row))
                Next
                viewer.Close()
            End Sub
        timer.Start()
        ' If the action never opens a viewer, it returns at once and the list comes back empty.
        print()
        timer.Dispose()
        Return rows
    End Function

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        ' Lists each child before its own children, recursing to any depth.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function
End Class
