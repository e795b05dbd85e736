Imports System.Data.SqlClient
Imports System.Reflection
Imports VeldaBex.OPDDataSetTableAdapters

Public Class RecordFormsTests
    Private Shared ReadOnly Tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    <Fact>
    Public Sub EnquiryIsSavedThenEdited()
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.Enquiry
        f.Show()
        f.Ename.Text = "Enq " & Tag
        f.Esubject.Text = "Visiting hours"
        Press(f.Button7)
        f.Close()
        Dim table As New AdminPassControle.OPDDataSet.EnquiryDataTable
        Dim adapter As New AdminPassControle.OPDDataSetTableAdapters.EnquiryTableAdapter
        adapter.Fill(table)
        Dim id As Integer = table.Select("EName = 'Enq " & Tag & "'").Single()("EnquiryID")

        G.FD = 1
        G.od = id
        Dim f2 As New VeldaBex.Enquiry
        f2.Show()
        Assert.Equal("Visiting hours", f2.Esubject.Text)
        f2.Esubject.Text = "Fees"
        Press(f2.Button7)
        adapter.Fill(table)
        Assert.Equal("Fees", table.FindByEnquiryID(id).Subject)
    End Sub

    <Fact>
    Public Sub LedgerIsCreatedUnderAGroup()
        Dim dh As New VeldaBex.DocHandler
        dh.InitilizeDocuments()
        Dim GA As New VeldaBex.GlobAttributes
        GA.FrmStatus = 0
        Dim f As New VeldaBex.Ledger
        f.Show()
        f.txtLedgerName.Text = "Led " & Tag
        f.cmbGroupUnder.SelectedValue = 1
        Press(f.btnSave)
        f.Close()
        Dim table As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Dim adapter As New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter
        adapter.Fill(table)
        Dim row As DataRow = table.Select("LedgerName = 'Led " & Tag & "'").Single()
        Assert.Equal(1, row("LedGroupID"))
    End Sub

    ' A new patient is linked to the ledger saved with him, though a ledger number was skipped, and the
    ' Work tab's web and e-mail are saved and shown again apart from the personal ones.
    <Fact>
    Public Sub PatientKeepsHisLedgerAndWorkContacts()
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Call New SqlCommand("DELETE FROM Ledgers WHERE LedgerID = " & Insert(cn, "INSERT INTO Ledgers (LedgerName, LedGroupID) VALUES ('Skipped', 1)"), cn).ExecuteNonQuery()
        End Using
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.PatientEntry
        f.Show()
        f.pname.Text = "Pat " & Tag
        f.web.Text = "home.example"
        f.Wweb.Text = "work.example"
        Press(f.Button3)
        f.Dispose()
        Dim list = VeldaBex.My.MyProject.Forms.Patientslist
        list.PatientDBTableAdapter.Fill(list.DS.PatientDB)
        Dim p As DataRow = list.DS.PatientDB.Select("PName = 'Pat " & Tag & "'").Single()
        Assert.Equal("work.example", p("Cweb"))
        Dim ledgers As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(ledgers)
        Assert.Equal("Pat " & Tag, ledgers.FindByLedgerID(p("LedgerID"))?.LedgerName)

        G.FD = 1
        G.od = p("PatientID")
        Dim f2 As New VeldaBex.PatientEntry
        f2.Show()
        Assert.Equal("home.example", f2.web.Text)
        Assert.Equal("work.example", f2.Wweb.Text)
        f2.Dispose()
    End Sub

    ' A new patient whose job is too long for the database stays on the form, not reported saved; with
    ' the job shortened he is saved once.
    <Fact>
    Public Sub PatientWithATooLongJobIsKeptUntilSaved()
        FormsOpenTests.SignIn()
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.PatientEntry
        f.Show()
        f.pname.Text = "Job " & Tag
        f.Job.Text = "Senior assistant to the deputy head of the municipal works department"
        Press(f.Button3)
        Assert.Equal("Job " & Tag, f.pname.Text)
        f.Job.Text = "Clerk"
        Press(f.Button3)
        f.Dispose()
        Dim list = VeldaBex.My.MyProject.Forms.Patientslist
        list.PatientDBTableAdapter.Fill(list.DS.PatientDB)
        Dim p As DataRow = list.DS.PatientDB.Select("PName = 'Job " & Tag & "'").Single()
        Assert.Equal("Clerk", p("Job"))
        Dim named As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(named)
        Assert.Single(named.Select("LedgerName = 'Job " & Tag & "'"))

        ' An edit whose ledger can't take the web address stays open.
        G.FD = 1
        G.od = CInt(p(0))
        f = New VeldaBex.PatientEntry
        f.Show()
        f.web.Text = New String("w"c, 101)
        Assert.Equal(1, Press(Sub() f.Button3.PerformClick()))
        Assert.True(f.Visible)
        f.Dispose()
    End Sub

    ' A new doctor whose ledger cannot be saved (a web address too long for it) is not linked to the
    ' ledger of the doctor saved before him; the form keeps him, and once corrected he is saved on his own.
    <Fact>
    Public Sub DoctorIsSavedOnHisOwnLedger()
        FormsOpenTests.SignIn()
        Dim list = VeldaBex.My.MyProject.Forms.Doctorlist
        list.DocDBTableAdapter.Fill(list.DS.DocDB)
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.DoctorsEntry
        f.Show()
        f.pname.Text = "Doc A " & Tag
        f.phonep.Text = "1"
        Press(f.Button3)
        f.pname.Text = "Doc B " & Tag
        f.phonep.Text = "2"
        f.web.Text = New String("w"c, 101)
        Press(f.Button3)
        f.web.Text = "b.example"
        Press(f.Button3)
        f.Dispose()
        list.DocDBTableAdapter.Fill(list.DS.DocDB)
        Dim d As DataRow = list.DS.DocDB.Select("DocName = 'Doc B " & Tag & "'").Single()
        Dim ledgers As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(ledgers)
        Assert.Equal("Doc B " & Tag, ledgers.FindByLedgerID(d("LedgerID"))?.LedgerName, ignoreCase:=True)
    End Sub

    ' A new doctor whose own row cannot be saved (a job too long for it) is kept on the form, not reported
    ' saved. An update that cannot be saved, in his own row (a job too long) or in his ledger (a web
    ' address too long for it), keeps the form open and is not reported updated, and the list keeps his
    ' saved name; once corrected, the doctor and his ledger take the new name.
    <Fact>
    Public Sub DoctorWhoseSaveFailsIsKeptUntilSaved()
        FormsOpenTests.SignIn()
        Dim list = VeldaBex.My.MyProject.Forms.Doctorlist
        list.DocDBTableAdapter.Fill(list.DS.DocDB)
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.DoctorsEntry
        f.Show()
        f.pname.Text = "Doc C " & Tag
        f.phonep.Text = "3"
        f.Job.Text = New String("j"c, 51)
        Press(f.Button3)
        Assert.Equal("Doc C " & Tag, f.pname.Text, ignoreCase:=True)
        f.Job.Text = "Surgeon"
        Press(f.Button3)
        f.Dispose()
        list.DocDBTableAdapter.Fill(list.DS.DocDB)
        Dim id As Integer = list.DS.DocDB.Select("DocName = 'Doc C " & Tag & "'").Single()("DoctID")
        Dim named As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(named)
        Assert.Single(named.Select("LedgerName = 'Doc C " & Tag & "'"))

        G.FD = 1
        G.od = id
        Dim f2 As New VeldaBex.DoctorsEntry
        f2.Show()
        f2.pname.Text = "Doc D " & Tag
        f2.Job.Text = New String("j"c, 51)
        Press(f2.Button3)
        Assert.False(f2.IsDisposed)
        Assert.Equal("Doc C " & Tag, list.DS.DocDB.FindByDoctID(id).DocName, ignoreCase:=True)
        f2.Job.Text = "Surgeon"
        f2.web.Text = New String("w"c, 101)
        Press(f2.Button3)
        Assert.False(f2.IsDisposed)
        f2.web.Text = "d.example"
        Press(f2.Button3)
        Assert.True(f2.IsDisposed)
        list.DocDBTableAdapter.Fill(list.DS.DocDB)
        Dim d As DataRow = list.DS.DocDB.FindByDoctID(id)
        Assert.Equal("Doc D " & Tag, d("DocName"), ignoreCase:=True)
        Dim ledgers As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(ledgers)
        Assert.Equal("d.example", ledgers.FindByLedgerID(d("LedgerID"))?("Web"))
    End Sub

    ' A contact whose name is too long for the address book stays on the form, not reported saved; with
    ' the name shortened he is saved once. An update that cannot be saved (a job too long) keeps the
    ' form open, and the list keeps his saved name until the update is saved.
    <Fact>
    Public Sub ContactWithATooLongNameIsKeptUntilSaved()
        FormsOpenTests.SignIn()
        Dim list = VeldaBex.My.MyProject.Forms.Abooklist
        Dim G As New VeldaBex.glob
        G.FD = 0
        Dim f As New VeldaBex.Abook
        f.Show()
        f.AName.Text = "Con " & Tag & New String("n"c, 50)
        f.Address.Text = "1 Main Street"
        f.City.Text = "Town"
        f.phonep.Text = "4"
        Press(f.Button3)
        Assert.Equal("1 Main Street", f.Address.Text)
        f.AName.Text = "Con " & Tag
        Press(f.Button3)
        f.Dispose()
        list.AbookTableAdapter.Fill(list.DS.Abook)
        Dim id As Integer = list.DS.Abook.Select("Aname = 'Con " & Tag & "'").Single()("AbookID")

        G.FD = 1
        G.od = id
        Dim f2 As New VeldaBex.Abook
        f2.Show()
        f2.AName.Text = "Ren " & Tag
        f2.Job.Text = New String("j"c, 51)
        Press(f2.Button3)
        Assert.False(f2.IsDisposed)
        Assert.Equal("Con " & Tag, list.DS.Abook.FindByAbookID(id).Aname, ignoreCase:=True)
        f2.Job.Text = "Clerk"
        Press(f2.Button3)
        Assert.True(f2.IsDisposed)
        list.AbookTableAdapter.Fill(list.DS.Abook)
        Assert.Equal("Ren " & Tag, list.DS.Abook.FindByAbookID(id).Aname, ignoreCase:=True)
    End Sub

    ' A history or examination heading too long to be saved stays on the form, not reported saved, and
    ' an update too long keeps the form open; shortened, the heading is saved under its group and its
    ' own key, and then renamed, also while no group is chosen in the list (its grid is empty).
    <Fact>
    Public Sub HeadingWithATooLongNameIsKeptUntilSaved()
        Dim list = VeldaBex.My.MyProject.Forms.HeadDisplay
        list.Show()
        Dim G As New VeldaBex.glob
        G.FD = 0
        G.od = 1
        Dim f As New VeldaBex.HeadingGroup
        f.Show()
        f.Heading.Text = "Head " & Tag & New String("h"c, 50)
        f.Desc.Text = "Eyes and ears"
        Press(f.Save)
        Assert.Equal("Eyes and ears", f.Desc.Text)
        f.Heading.Text = "Head " & Tag
        Press(f.Save)
        f.Dispose()
        Dim t As New AdminPassControle.OPDDataSet.FHdesignDataTable
        Dim adapter As New VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter
        adapter.Fill(t)
        Dim r As DataRow = t.Select("HName = 'Head " & Tag & "'").Single()
        Assert.Equal({"Eyes and ears", "1"}, {CStr(r("Description")), CStr(r("TypeID"))})

        Dim id As Integer = r("FHHeadID")
        G.FD = 1
        G.od = id
        Dim f2 As New VeldaBex.HeadingGroup
        f2.Show()
        f2.Heading.Text = "Renamed " & Tag & New String("h"c, 50)
        Press(f2.Save)
        Assert.False(f2.IsDisposed)
        f2.Heading.Text = "Renamed " & Tag
        Press(f2.Save)
        Assert.True(f2.IsDisposed)
        adapter.Fill(t)
        Assert.Equal("Renamed " & Tag, t.FindByFHHeadID(id).HName)
        list.Close()
    End Sub

    <Fact>
    Public Sub PatientIsAdmittedShiftedAndDischarged()
        Dim ds As New AdminPassControle.OPDDataSet
        Dim wards As New WardTableAdapter, beds As New BedTableAdapter
        Dim w As DataRow = ds.Ward.NewRow
        w(1) = "Ward " & Tag : w(2) = "" : w(3) = Now : w(4) = 150
        ds.Ward.Rows.Add(w)
        wards.Update(ds.Ward)
        For Each n In {"A", "B"}
            ds.Bed.Rows.Add(Nothing, w(0), n, "", Now, "Vacant", 0)
            beds.Update(ds.Bed)
        Next
        Dim bedA As Integer = ds.Bed(0).BedID, bedB As Integer = ds.Bed(1).BedID
        Dim opd As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Shifted', @p0, 0)", Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
        End Using

        Dim bs As New VeldaBex.bedstatus
        bs.OPDid.Text = opd
        bs.Show()
        ChooseBed(bs.TreeView1, bs.DataGridView1, w(0), bedA)
        Assert.Equal("150", bs.wchar.Text)
        bs.Dignosis.Text = "Fever"
        Press(bs.Button1)
        Dim admits As New AdminPassControle.OPDDataSet.AdmitDataTable
        Dim ad As New AdmitTableAdapter
        ad.Fill(admits)
        Dim admission As DataRow = admits.Select("OPDID = " & opd).Single()
        Assert.Equal(CStr(bedA), admission("BedID"))
        Assert.Equal(admission("AdmitID"), BedRow(bedA)("ID"))

        Dim G As New VeldaBex.glob
        G.FD = 1
        G.od = admission("AdmitID")
        Dim ps As New VeldaBex.PatientShifting
        ps.Show()
        ChooseBed(ps.TreeView1, ps.DataGridView1, w(0), bedB)
        Press(ps.Button1)
        Assert.Equal("Vacant", BedRow(bedA)("Status"))
        Assert.Equal("Busy with OPDID:  " & opd, BedRow(bedB)("Status"))

        Dim Pr As New VeldaBex.Permission
        Pr.A = 1
        G.FD = 0
        G.od = admission("AdmitID")
        Dim fd As New VeldaBex.FDischarge
        fd.Show()
        fd.Dignosis.Text = "Recovered"
        Press(fd.Button1)
        Dim dis As New AdminPassControle.OPDDataSet.DischargeDataTable
        Call New DischargeTableAdapter().Fill(dis)
        Assert.Single(dis.Select("AdmitID = " & admission("AdmitID")))
        Assert.Equal("Vacant", BedRow(bedB)("Status"))
    End Sub

    ' Ward rounds on an earlier visit: a drug row is edited, then one added, and the notes are saved.
    <Fact>
    Public Sub RoundVisitChosenKeepsItsDateAndItsDrugs()
        Dim visit As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Round', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Round', @p0, 0)", Date.Today)
            Dim opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            VeldaBex.glob.od = Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '11:00', 'Fever', 'General', 0)", opd, Date.Today)
            visit = Insert(cn, "INSERT INTO AtreatDB (AdmitID, Note, Edate, symptom, Examination, Gnadvace, Assessment, Planning, Drvisit) VALUES (@p0, 'Rest', @p1, 'Cough', 'Clear', 'Fluids', 'Better', 'Home', 'Dr Round')", VeldaBex.glob.od, Date.Today.AddDays(-10))
            Insert(cn, "INSERT INTO Adrugtreat (ATreatID, DurgName, DrugType, Dose, Method, Days, Instructions) VALUES (@p0, 'Paracetamol', 'Tab', '1', 'Oral', '5', 'After Food')", visit)
        End Using
        VeldaBex.Permission.E = 1
        Dim f As New VeldaBex.RoundNotes
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        f.TabControl1.SelectedIndex = 1
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
        f.Dosee.Text = "2"
        Press(f.Button7)
        f.FDName.Text = "Paracetamol"
        f.Instructionse.Text = "At Night"
        Press(f.Button7)
        Press(f.Button3)
        f.Dispose()
        Dim ds As New AdminPassControle.OPDDataSet
        Assert.Equal(2, New AdrugtreatTableAdapter().Fill(ds.Adrugtreat, visit))
        Call New AtreatDBTableAdapter().Fill(ds.AtreatDB, VeldaBex.glob.od)
        Assert.Equal(Date.Today.AddDays(-10), ds.AtreatDB.FindByATreatID(visit).Edate)
    End Sub

    Private Shared Function BedRow(ByVal id As Integer) As DataRow
        Dim t As New AdminPassControle.OPDDataSet.BedDataTable
        Call New BedTableAdapter().Fill(t)
        Return t.FindByBedID(id)
    End Function

    ''' <summary>Selects the ward in the tree, then clicks the bed's row in the free-bed grid.</summary>
    Private Shared Sub ChooseBed(ByVal tree As TreeView, ByVal grid As DataGridView, ByVal ward As Integer, ByVal bed As Integer)
        tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode).Single(Function(n) n.Tag = ward)
        ClickRow(grid, bed)
    End Sub
End Class
