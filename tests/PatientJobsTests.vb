Imports System.Data.SqlClient

Public Class PatientJobsTests
    ''' <summary>
    ''' Computed once for the class, the eight-character tag marks every row these tests create, so
    ''' name filters and Single lookups match only this run's rows.
    ''' </summary>
    Private Shared ReadOnly Tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    ' A visit's history is updated on the history row chosen in the visit tree, whose number is not the OPD number,
    ' with a particular of the chosen heading added there; after Delete Entry the next save makes a new entry.
    <Fact>
    Public Sub PatientHistoryUpdateIsSavedOnTheChosenVisit()
        Dim opd, hid, head As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Address, City, Phonep, Entrydate, LedgerID) VALUES ('Mr', @p0, '', 'Pune', '1', @p1, 0)", "PH " & Tag, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            ' Two headings are made, each with one title and description; the loop leaves head
            ' holding the second heading, Allergy, which is the one later chosen and checked.
            For Each h In {"Illness", "Allergy"}
                head = Insert(cn, "INSERT INTO FHdesign (HName, Description, TypeID) VALUES (@p0, '', 0)", h)
                Insert(cn, "INSERT INTO FTdesign (FHHeadID, FTName, TDesc) VALUES (@p0, @p1, @p2)", head, h & " title", h & " since " & Tag)
            Next
            ' History rows are inserted until one's key differs from the OPD number, so a form
            ' that used the OPD number where the history number belongs would hit another row and
            ' fail; any earlier rows stay with the note "before".
            Do
                hid = Insert(cn, "INSERT INTO PHistoryDB (OPDID, Note, Edate) VALUES (@p0, 'before', @p1)", opd, Date.Today)
            Loop While hid = opd
        End Using
        ' OPDO has put the visit's tree into the main window, where the saved history is shown.
        VeldaBex.My.MyProject.Forms.MDIParent1.TreeView1.Nodes.Add("patient").Nodes.Add("visit").Nodes.Add("history")
        VeldaBex.glob.od = opd
        VeldaBex.Permission.A = 1
        VeldaBex.Permission.E = 1
        VeldaBex.Permission.D = 1
        Dim f As New VeldaBex.PHistory
        f.Show()
        ' The node is found by its Tag equal to the history key, not by position; Single fails if
        ' no node or several nodes carry it.
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes.Cast(Of TreeNode).Single(Function(n) n.Tag = hid)
        ' The heading's titles and their descriptions fill the particular's boxes.
        f.PHeading.SelectedValue = head
        ' Button7 adds the particular built from the chosen heading, and Button3 then saves it
        ' together with the changed note on the selected history row.
        Press(f.Button7)
        f.PHnote.Text = "After"
        Press(f.Button3)
        Dim t As New AdminPassControle.OPDDataSet.PHistoryDBDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.PHistoryDBTableAdapter().Fill(t, opd)
        ' The check goes by PHistoryID, so a save made on the OPD number, or on another history
        ' row of this visit, fails here.
        Assert.Equal("After", t.Select("PHistoryID = " & hid).Single()("Note"))
        Dim p As New AdminPassControle.OPDDataSet.ParticularDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.ParticularTableAdapter().Fill(p, hid)
        ' Exactly one particular must be stored on the history row, with Allergy's title and
        ' description.
        Assert.Equal({"Allergy title", "Allergy since " & Tag}, {p.Select().Single()("Title"), p.Select().Single()("Des")})
        ' After Delete Entry, saving must insert a new history row rather than update hid;
        ' Assert.Single then checks that exactly one row holds "Again".
        Press(AddressOf f.DeleteEntryToolStripMenuItem.PerformClick, True)
        f.PHnote.Text = "Again"
        Press(f.Button3)
        Call New VeldaBex.OPDDataSetTableAdapters.PHistoryDBTableAdapter().Fill(t, opd)
        Assert.Single(t.Select("Note = 'Again'"))
        f.Dispose()
    End Sub

    ' A general examination updated on an older visit chosen in the tree stays on that visit's date.
    <Fact>
    Public Sub GeneralExaminationUpdateKeepsTheVisitDate()
        Dim opd, ge As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Address, City, Phonep, Entrydate, LedgerID) VALUES ('Mr', @p0, '', 'Pune', '1', @p1, 0)", "GE " & Tag, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            ' The examination is dated ten days back, with height 170 and weight 60, so the save
            ' can be checked both for the new weight and for an unchanged date.
            ge = Insert(cn, "INSERT INTO GExamDB (OPDID, VisitDate, Height, Weight, Build, Oedema, Lymphadenopathy, Nutritional, Pallar, Stigmata, Appearance, Blood, Tempreture, Pule, Respiration) VALUES (@p0, @p1, '170', '60', '', '', '', '', '', '', '', '', '', '', '')", opd, Date.Today.AddDays(-10))
        End Using
        VeldaBex.glob.od = opd
        VeldaBex.Permission.E = 1
        Dim f As New VeldaBex.GeneralExamination
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes.Cast(Of TreeNode).Single(Function(n) n.Tag = ge)
        f.GEWeight.Text = "62"
        Press(f.Button3)
        Dim t As New AdminPassControle.OPDDataSet.GExamDBDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.GExamDBTableAdapter().Fill(t, opd)
        ' Both values are read from the row with this GEID: the weight must be the typed "62" and
        ' VisitDate still ten days back, which fails if saving stamps today's date on the old
        ' visit.
        Assert.Equal({"62", Date.Today.AddDays(-10)}, {t.Select("GEID = " & ge).Single()("Weight"), t.Select("GEID = " & ge).Single()("VisitDate")})
        f.Dispose()
    End Sub

    ' On a visit chosen in the tree, a particular edited from the grid and one added after it are both saved on that visit.
    <Fact>
    Public Sub SystemExaminationParticularAddedAfterAnEditStaysOnTheVisit()
        Dim opd, head, visit As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Address, City, Phonep, Entrydate, LedgerID) VALUES ('Mr', @p0, '', 'Pune', '1', @p1, 0)", "SE " & Tag, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            ' The heading has one title, Pulse, with the description Regular, while the stored
            ' particular starts as Pulse with "Fast" under the heading's name, so the edit and the
            ' addition can be told apart.
            head = Insert(cn, "INSERT INTO FHdesign (HName, Description, TypeID) VALUES (@p0, '', 1)", "CVS " & Tag)
            Insert(cn, "INSERT INTO FTdesign (FHHeadID, FTName, TDesc) VALUES (@p0, 'Pulse', 'Regular')", head)
            visit = Insert(cn, "INSERT INTO SEHistoryDB (OPDID, Note, Edate) VALUES (@p0, 'Seen', @p1)", opd, Date.Today)
            Insert(cn, "INSERT INTO SEParticular (SEHistoryDB, Heading, Title, Des) VALUES (@p0, @p1, 'Pulse', 'Fast')", visit, "CVS " & Tag)
        End Using
        VeldaBex.glob.od = opd
        VeldaBex.Permission.E = 1
        Dim f As New VeldaBex.SEExm
        f.Show()
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes.Cast(Of TreeNode).Single(Function(n) n.Tag = visit)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        ' OnDoubleClick is protected on Control, so reflection raises it to load grid row 0 into
        ' the edit boxes before the description is changed.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
        f.PDesc.Text = "Regular"
        Press(f.Button7)
        ' After the edit is stored, a second particular is built from the heading's only title and
        ' added, and Button3 saves both to the visit chosen in the tree.
        f.PHeading.SelectedValue = head
        f.Ptitle.SelectedIndex = 0
        f.PDesc.Text = "Weak"
        Press(f.Button7)
        Press(f.Button3)
        Dim p As New AdminPassControle.OPDDataSet.SEParticularDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.SEParticularTableAdapter().Fill(p, visit)
        ' Sorting by SEParticularID puts the edited original row first and the added one second;
        ' the result must be exactly {"Regular", "Weak"}, so a lost edit, a duplicate or a row
        ' saved on another visit fails.
        Assert.Equal({"Regular", "Weak"}, p.Select("", "SEParticularID").Select(Function(r) CStr(r("Des"))).ToArray())
        f.Dispose()
    End Sub

    ' Modify on a visit keeps its patient and medical record: the MRN box holds MRN numbers, not patient ids.
    <Fact>
    Public Sub OPDModifyKeepsTheVisitsRecord()
        Dim patient, mrn, opd As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Address, City, Phonep, Entrydate, LedgerID) VALUES ('Mr', @p0, '', 'Pune', '1', @p1, 0)", "OM " & Tag, Date.Today)
            ' Another patient's record comes first in the box.
            Insert(cn, "INSERT INTO MedicalRecord (Date, Time, PatID, Status, PName) VALUES (@p0, '10:00', 0, 'Active', 'Other')", Date.Today)
            ' The record is inserted until its number differs from the patient's id, so if the
            ' form put a patient id into the MRN box, the saved MRNID would no longer match.
            Do
                mrn = Insert(cn, "INSERT INTO MedicalRecord (Date, Time, PatID, Status, PName) VALUES (@p0, '10:00', @p1, 'Work in OPD', @p2)", Date.Today, patient, "OM " & Tag)
            Loop While mrn = patient
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, @p3, @p4)", patient, doc, Date.Today, Date.Now.ToLongTimeString(), mrn)
        End Using
        Dim list = VeldaBex.My.MyProject.Forms.OPDList
        ' The list's default instance is filled before the entry opens, and glob.FD and glob.od
        ' are set before the form is created; the list is refilled after Save to read what was
        ' stored.
        list.OPDDBTableAdapter.Fill(list.DS.OPDDB)
        VeldaBex.glob.FD = 1
        VeldaBex.glob.od = opd
        Dim f As New VeldaBex.NewOPDEntry
        f.Show()
        f.Desc.Text = "Checked " & Tag
        Press(f.Save)
        list.OPDDBTableAdapter.Fill(list.DS.OPDDB)
        ' Details must change while PatientID and MRNID stay the values inserted above.
        Assert.Equal("Checked " & Tag, list.DS.OPDDB.FindByOPDID(opd).Details)
        Assert.Equal(patient, list.DS.OPDDB.FindByOPDID(opd).PatientID)
        Assert.Equal(mrn, list.DS.OPDDB.FindByOPDID(opd).MRNID)
        list.Dispose()
    End Sub

    ' An edited drug is written back to the database.
    <Fact>
    Public Sub DrugEditIsSaved()
        Dim ds As New AdminPassControle.OPDDataSet
        ' The category is saved first so its stored CatID can be given to the new drug; the drug
        ' table is then refilled to find the drug's key by its tagged name.
        ds.FDrugCategary.Rows.Add(Nothing, "Cat " & Tag)
        Call New VeldaBex.OPDDataSetTableAdapters.FDrugCategaryTableAdapter().Update(ds.FDrugCategary)
        Dim adapter As New VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter
        ds.FDDrugHead.Rows.Add(Nothing, "Drug " & Tag, "Maker", ds.FDrugCategary(0).CatID)
        adapter.Update(ds.FDDrugHead)
        adapter.Fill(ds.FDDrugHead)
        Dim id As Integer = ds.FDDrugHead.Select("DrugName = 'Drug " & Tag & "'").Single()("DrugID")
        VeldaBex.My.MyProject.Forms.Drugs.Show()
        VeldaBex.glob.FD = 1
        VeldaBex.glob.od = id
        Dim f As New VeldaBex.DrugEntry
        f.Show()
        f.mfg.Text = "Other maker"
        Press(f.Button3)
        adapter.Fill(ds.FDDrugHead)
        Assert.Equal("Other maker", ds.FDDrugHead.FindByDrugID(id).MfgName)
        f.Dispose()
        VeldaBex.My.MyProject.Forms.Drugs.Close()
    End Sub

    ' Delete in a drug list sorted by name removes the drug whose row was clicked.
    <Fact>
    Public Sub DrugDeletedIsTheClickedOneInASortedList()
        Dim m, z, a As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The drugs are inserted as MMM, ZZZ, AAA, so insertion order differs from name order,
            ' and a delete that went by row position instead of by the clicked drug would remove a
            ' different one.
            m = Insert(cn, "INSERT INTO FDDrugHead (DrugName, CatID) VALUES (@p0, 0)", "MMM " & Tag)
            z = Insert(cn, "INSERT INTO FDDrugHead (DrugName, CatID) VALUES (@p0, 0)", "ZZZ " & Tag)
            a = Insert(cn, "INSERT INTO FDDrugHead (DrugName, CatID) VALUES (@p0, 0)", "AAA " & Tag)
        End Using
        VeldaBex.Permission.D = 1
        Dim f As New VeldaBex.Drugs
        f.Show()
        ' Choosing index 2 sorts the list, after which ZZZ sits last among these three although it
        ' was inserted second.
        f.ToolStripComboBox1.SelectedIndex = 2
        ClickRow(f.DataGridView1, z)
        Press(AddressOf f.DeleteToolStripButton.PerformClick, True)
        f.Dispose()
        Dim t As New AdminPassControle.OPDDataSet.FDDrugHeadDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter().Fill(t)
        ' Only ZZZ may be gone; MMM and AAA must still be found by their keys.
        Assert.Null(t.FindByDrugID(z))
        Assert.NotNull(t.FindByDrugID(m))
        Assert.NotNull(t.FindByDrugID(a))
    End Sub

    ' A drug type saved without its type is not reported as saved: the entry stays for the type to be chosen.
    <Fact>
    Public Sub DrugTypeWithoutATypeIsKeptUntilSaved()
        Dim drug, dtype As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The drug type is created for this drug head, and a DTypes row is inserted to be
            ' chosen after the first save fails.
            drug = Insert(cn, "INSERT INTO FDDrugHead (DrugName, CatID) VALUES (@p0, 0)", "Head " & Tag)
            dtype = Insert(cn, "INSERT INTO DTypes (Type) VALUES ('Tablet')")
        End Using
        VeldaBex.glob.FD = 0
        VeldaBex.glob.od = drug
        Dim f As New VeldaBex.DrugType
        f.Show()
        f.DTname.Text = "Sub " & Tag
        f.Dose.Text = "1"
        f.method.Text = "Oral"
        f.instruction.Text = "After food"
        f.Desc.Text = "Pain"
        Press(f.Button3)
        ' The first Button3 press has no type chosen; the name still in DTname shows that the
        ' entry was kept rather than cleared.
        Assert.Equal("Sub " & Tag, f.DTname.Text)
        f.DT.SelectedValue = dtype
        Press(f.Button3)
        f.Dispose()
        Dim t As New AdminPassControle.OPDDataSet.FDTDrugTypeDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.FDTDrugTypeTableAdapter().Fill(t)
        ' The single saved row must point at both the drug head and the chosen type.
        Dim r As DataRow = t.Select("DrugName = 'Sub " & Tag & "'").Single()
        Assert.Equal(drug, r("DrugID"))
        Assert.Equal(dtype, r("DtypeID"))
    End Sub

    ' An appointment is saved for the person chosen in the address book, with the chosen doctor.
    <Fact>
    Public Sub AppointmentIsSavedForTheChosenPerson()
        Dim person, doc As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES (@p0, 1, @p1, 0)", "Dr " & Tag, Date.Today)
            person = Insert(cn, "INSERT INTO Abook (Aname) VALUES (@p0)", "Ap " & Tag)
        End Using
        ' Appointmentlist is shown before the entry opens, and glob.od is set to the person's key
        ' before the form is created.
        VeldaBex.My.MyProject.Forms.Appointmentlist.Show()
        VeldaBex.glob.FD = 0
        VeldaBex.glob.od = person
        Dim f As New VeldaBex.Appointments
        f.Show()
        f.Docname.SelectedValue = doc
        f.Asubject.Text = "Checkup " & Tag
        Press(f.Button7)
        Dim t As New AdminPassControle.OPDDataSet.AppointmentDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.AppointmentTableAdapter().Fill(t)
        ' The saved appointment is found by its tagged subject and must carry the person's key as
        ' AbookID and the doctor's key as DoctID.
        Dim r As DataRow = t.Select("Subject = 'Checkup " & Tag & "'").Single()
        Assert.Equal(person, r("AbookID"))
        Assert.Equal(doc, r("DoctID"))
        f.Dispose()
        VeldaBex.My.MyProject.Forms.Appointmentlist.Close()
    End Sub

    ' Closing a certificate dialog gives the windows under it back (a dialog that only disposes itself keeps them disabled under Mono).
    <Fact>
    Public Sub ClosedCertificateGivesTheWindowsBack()
        Dim owner As New Form
        owner.Show()
        VeldaBex.glob.od = 0
        Dim f As New VeldaBex.MedicalCertificate
        ' The timer runs on the UI thread, so it ticks inside the message loop of ShowDialog; the
        ' Visible check waits until the dialog is on screen before Button5 is clicked to close it,
        ' and the timer is stopped so that it clicks only once.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   If Not f.Visible Then Return
                                   timer.Stop()
                                   f.Button5.PerformClick()
                               End Sub
        timer.Start()
        Dim ui As Threading.Thread = Threading.Thread.CurrentThread
        ' If the dialog never closes, the watchdog aborts the UI thread after 20000 ms; the catch
        ' calls ResetAbort so the test goes on to the assertion instead of the thread ending, and
        ' Using disposes the watchdog once ShowDialog returns.
        Using watchdog As New Threading.Timer(Sub() ui.Abort(), Nothing, 20000, Threading.Timeout.Infinite)
            Try
                f.ShowDialog()
            Catch ex As Threading.ThreadAbortException
                Threading.Thread.ResetAbort()
            End Try
        End Using
        timer.Dispose()
        ' ShowDialog disables the application's other windows while the dialog runs, so the owner
        ' must be enabled again once it is closed.
        Assert.True(owner.Enabled)
        owner.Dispose()
    End Sub

    ' A medical certificate whose note is too long for the database is not reported saved; with the
    ' note shortened it is saved.
    <Fact>
    Public Sub MedicalCertificateIsSavedAfterATooLongNote()
        Dim opd As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', @p0, @p1, 0)", "MC " & Tag, Date.Today)
            opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
        End Using
        ' glob.od is set to the visit, and the certificate is later looked up with a CerID equal
        ' to that visit's number.
        VeldaBex.glob.od = opd
        Dim f As New VeldaBex.MedicalCertificate
        f.Show()
        f.Illness.Text = "Fever"
        ' This note is meant to be longer than the database column allows, so the first Button3
        ' press must fail to save; the second press, with a shorter note, saves.
        f.MTxt.Text = "Advised complete bed rest for two weeks from the date of this visit"
        Press(f.Button3)
        f.MTxt.Text = "Rest for two weeks"
        Press(f.Button3)
        Dim t As New AdminPassControle.OPDDataSet.MedCertificateDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.MedCertificateTableAdapter().Fill(t, opd)
        ' Single also checks that the refused first save left no row behind.
        Assert.Equal("Rest for two weeks", t.Select("CerID = " & opd).Single()("Text"))
        f.Dispose()
    End Sub

    ' A new employee whose ledger cannot be saved (a web address too long for it) is not linked to the
    ' ledger of the employee saved before him; the form keeps him, and once corrected he is saved on his own.
    ' A new employee whose own row is refused (a salary too long for it) is kept too, and his ledger is not left behind.
    ' An edit with a web address, a city or a salary too long is not reported updated: the form stays open until it is corrected.
    <Fact>
    Public Sub EmployeeIsSavedOnHisOwnLedger()
        ' SignIn runs first, and the employee list is filled before the entry opens.
        FormsOpenTests.SignIn()
        Dim list = VeldaBex.My.MyProject.Forms.Employeelist
        list.EmployeeDBTableAdapter.Fill(list.DS.EmployeeDB)
        VeldaBex.glob.FD = 0
        Dim f As New VeldaBex.EMP
        f.Show()
        ' Employee A is saved with a short web address; B is given 101 characters, which the
        ' ledger refuses, so the form must keep B's name instead of clearing it or tying B to A's
        ' ledger.
        For Each n In {"A", "B"}
            f.pname.Text = "Emp " & n & " " & Tag
            f.Address.Text = "Road"
            f.phonep.Text = "1"
            f.Salary.Text = "100"
            f.web.Text = If(n = "A", "a.example", New String("w"c, 101))
            Press(f.Button3)
        Next
        Assert.Equal("Emp B " & Tag, f.pname.Text, ignoreCase:=True)
        f.web.Text = "b.example"
        ' With the web address fixed, a 51-digit salary makes B's own row fail; the form must
        ' still hold B, and the ledger saved for that attempt must not be left behind.
        f.Salary.Text = New String("9"c, 51)
        Press(f.Button3)
        Assert.Equal("Emp B " & Tag, f.pname.Text, ignoreCase:=True)
        f.Salary.Text = "100"
        Press(f.Button3)
        f.Dispose()
        list.EmployeeDBTableAdapter.Fill(list.DS.EmployeeDB)
        Dim d As DataRow = list.DS.EmployeeDB.Select("EName = 'Emp B " & Tag & "'").Single()
        Dim ledgers As New VeldaBex.VeldaBexDataSet.LedgersDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter().Fill(ledgers)
        ' B's LedgerID must lead to a ledger named after B; the null-conditional gives Nothing for
        ' a missing ledger, so the assertion fails with a message instead of an exception.
        Assert.Equal("Emp B " & Tag, ledgers.FindByLedgerID(d("LedgerID"))?.LedgerName, ignoreCase:=True)
        ' Exactly one ledger may carry B's name, so the refused attempts must not have left extra
        ' ledgers.
        Assert.Single(ledgers.Select("LedgerName = 'Emp B " & Tag & "'"))
        ' In edit mode each too-long value in turn (a 101-character web address, a 51-character
        ' city, a 51-digit salary) must leave the form undisposed; only the last press, with all
        ' values corrected, saves, and the stored city shows that the update reached the database.
        VeldaBex.glob.FD = 1
        Dim id As Integer = d("EmployeeID")
        VeldaBex.glob.od = id
        f = New VeldaBex.EMP
        f.Show()
        f.web.Text = New String("w"c, 101)
        Press(f.Button3)
        Assert.False(f.IsDisposed)
        f.web.Text = "b.example"
        f.City.Text = New String("c"c, 51)
        Press(f.Button3)
        Assert.False(f.IsDisposed)
        f.City.Text = "Pune"
        f.Salary.Text = New String("9"c, 51)
        Press(f.Button3)
        Assert.False(f.IsDisposed)
        f.Salary.Text = "200"
        Press(f.Button3)
        list.EmployeeDBTableAdapter.Fill(list.DS.EmployeeDB)
        Assert.Equal("Pune", list.DS.EmployeeDB.FindByEmployeeID(id).City)
    End Sub

    ' The entry date changed when a bed is edited is saved.
    <Fact>
    Public Sub BedEditSavesTheChangedDate()
        Dim bed As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim ward = Insert(cn, "INSERT INTO Ward (Type, Details, Edate, wcharge) VALUES (@p0, '', @p1, 150)", "BD " & Tag, Date.Today)
            bed = Insert(cn, "INSERT INTO Bed (WardID, BedName, Detail, Edate, Status, ID) VALUES (@p0, 'B1', '', @p1, 'Vacant', 0)", ward, Date.Today)
        End Using
        Dim list = VeldaBex.My.MyProject.Forms.wbedlist
        list.BedTableAdapter.Fill(list.DS.Bed)
        VeldaBex.glob.FD = 1
        VeldaBex.glob.od = bed
        Dim f As New VeldaBex.Wbedentry
        f.Show()
        ' The entry date is set ten days back, so a save that kept or reset the stored date would
        ' show in the refetched row.
        f.Edate.Value = Date.Today.AddDays(-10)
        Press(f.Save)
        Dim t As New AdminPassControle.OPDDataSet.BedDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter().Fill(t)
        Assert.Equal(Date.Today.AddDays(-10), t.FindByBedID(bed).Edate)
    End Sub

    ' A bed whose name is too long for the database is not reported saved, new or edited: the entry stays
    ' open with the name, and once shortened it is saved.
    <Fact>
    Public Sub BedWithATooLongNameIsKeptUntilSaved()
        Dim ward, bed As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ward = Insert(cn, "INSERT INTO Ward (Type, Details, Edate, wcharge) VALUES (@p0, '', @p1, 150)", "BL " & Tag, Date.Today)
            bed = Insert(cn, "INSERT INTO Bed (WardID, BedName, Detail, Edate, Status, ID) VALUES (@p0, 'B1', '', @p1, 'Vacant', 0)", ward, Date.Today)
        End Using
        Dim list = VeldaBex.My.MyProject.Forms.wbedlist
        list.BedTableAdapter.Fill(list.DS.Bed)
        ' tooLong is meant to exceed the bed-name column, so a save with it must fail in both new
        ' and edit modes.
        Dim tooLong As String = "Corner bed by the east window next to the nurses station"
        VeldaBex.glob.FD = 0
        ' For a new bed glob.od is set to the ward, and the final check expects the new bed to be
        ' saved under that ward.
        VeldaBex.glob.od = ward
        Dim f As New VeldaBex.Wbedentry
        f.Show()
        f.Tname.Text = tooLong
        Press(f.Save)
        ' The name still in Tname after the failed save shows that the entry kept it.
        Assert.Equal(tooLong, f.Tname.Text)
        f.Tname.Text = "B2 " & Tag
        Press(f.Save)
        f.Dispose()
        VeldaBex.glob.FD = 1
        ' In edit mode on the existing bed, the failed save must leave the form open, and the
        ' corrected name must be stored on that same bed.
        VeldaBex.glob.od = bed
        f = New VeldaBex.Wbedentry
        f.Show()
        f.Tname.Text = tooLong
        Press(f.Save)
        Assert.False(f.IsDisposed)
        f.Tname.Text = "B1 " & Tag
        Press(f.Save)
        Dim t As New AdminPassControle.OPDDataSet.BedDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter().Fill(t)
        Assert.Equal("B1 " & Tag, t.FindByBedID(bed).BedName)
        Assert.Equal(ward, t.Select("BedName = 'B2 " & Tag & "'").Single()("WardID"))
    End Sub

    ' A drug saved without a category, or edited while its category no longer exists, is not reported
    ' saved: the entry keeps it and the list keeps what is saved; with a category chosen it is saved.
    <Fact>
    Public Sub DrugWithoutACategoryIsKeptUntilSaved()
        Dim cat, old As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            cat = Insert(cn, "INSERT INTO FDrugCategary (Categary) VALUES (@p0)", "Cat " & Tag)
            ' The old drug is inserted with CatID 0 rather than with the category just made, so
            ' editing it must fail until a category is chosen.
            old = Insert(cn, "INSERT INTO FDDrugHead (DrugName, MfgName, CatID) VALUES (@p0, 'Old maker', 0)", "Old " & Tag)
        End Using
        Dim list = VeldaBex.My.MyProject.Forms.Drugs
        list.Show()
        VeldaBex.glob.FD = 0
        Dim f As New VeldaBex.DrugEntry
        f.Show()
        f.Dname.Text = "New " & Tag
        f.mfg.Text = "Maker"
        ' The first press has no category; the name still in Dname shows that the entry kept it,
        ' before the category is chosen and the drug is saved.
        Press(f.Button3)
        Assert.Equal("New " & Tag, f.Dname.Text)
        f.Cat.SelectedValue = cat
        Press(f.Button3)
        f.Dispose()
        VeldaBex.glob.FD = 1
        VeldaBex.glob.od = old
        f = New VeldaBex.DrugEntry
        f.Show()
        f.mfg.Text = "New maker"
        Press(f.Button3)
        ' The refused edit must not reach the list: its FDDrugHead row still shows the old maker
        ' until the category is chosen and the edit is saved.
        Assert.Equal("Old maker", list.DS.FDDrugHead.FindByDrugID(old).MfgName)
        f.Cat.SelectedValue = cat
        Press(f.Button3)
        f.Dispose()
        list.Close()
        Dim t As New AdminPassControle.OPDDataSet.FDDrugHeadDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter().Fill(t)
        Assert.Equal(cat, t.Select("DrugName = 'New " & Tag & "'").Single()("CatID"))
        ' Both the new maker and the chosen category must be stored on the old drug.
        Assert.Equal({"New maker", CObj(cat)}, {t.FindByDrugID(old).MfgName, t.FindByDrugID(old)("CatID")})
    End Sub
End Class
