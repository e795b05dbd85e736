Imports AdminPassControle
Imports AdminPassControle.OPDDataSetTableAdapters
Imports System.Data.SqlClient

Public Class OPDDataSetTests
    <Fact>
    Public Sub TreatmentSavedIsFilledBackByItsOPD()
        ' ptreat loads a visit's treatments by its OPD ID, adds one, saves it and reads back its key.
        Dim opd As Integer = New Random().Next(100000, 900000)
        ' The random OPD number keeps this visit's treatments apart from earlier runs; a treatment
        ' for opd + 1 is saved through a separate dataset first, so the empty Fill that follows
        ' shows that rows of another visit are not loaded.
        Dim other As New OPDDataSet()
        Dim ta As New TreatDBTableAdapter()
        other.TreatDB.Rows.Add(Nothing, opd + 1, "Other visit", Date.Today, "Cold")
        ta.Update(other.TreatDB)
        Dim ds As New OPDDataSet()
        Assert.Equal(0, ta.Fill(ds.TreatDB, opd))
        ' Columns are set by position and column 0 is left for the key: 1 is the OPD number, 2 the
        ' note, 3 the date and 4 the diagnosis, which the test reads back as Dignosis.
        Dim Nr As DataRow = ds.TreatDB.NewRow
        Nr(1) = opd
        Nr(2) = "Rest"
        Nr(3) = Date.Today
        Nr(4) = "Fever"
        ds.TreatDB.Rows.Add(Nr)
        ta.Update(ds.TreatDB)
        Dim SED As Integer = Nr(0)
        Assert.Equal(1, ta.Fill(ds.TreatDB, opd))
        Assert.Equal(SED, ds.TreatDB(0).TreatID)
        Assert.Equal("Fever", ds.TreatDB(0).Dignosis)
    End Sub

    <Fact>
    Public Sub GenerateIDFollowsTheLargestStoredID()
        ' MRNEntry shows GenerateID on the filled MedicalRecord table as the next record number.
        Dim ds As New OPDDataSet()
        ' This dataset has never been filled, so the first record number is expected to be 1
        ' whatever MedicalRecord already holds in the database.
        Assert.Equal(1, ds.GenerateID("MedicalRecord", "MNR"))
        Dim ta As New MedicalRecordTableAdapter()
        ta.Fill(ds.MedicalRecord)
        Dim r As DataRow = ds.MedicalRecord.NewRow
        r(1) = Date.Today
        r(2) = "10:00"
        r(3) = 1
        r(4) = "GenerateID"
        r(5) = "Active"
        r(6) = "Test Patient"
        ds.MedicalRecord.Rows.Add(r)
        ta.Update(ds.MedicalRecord)
        Dim saved As Integer = r(0)
        ' The table is refilled after the save so that it holds the new row's stored key;
        ' GenerateID must then give one more than that key, for example 58 when the saved key is
        ' 57.
        ta.Fill(ds.MedicalRecord)
        Assert.Equal(saved + 1, ds.GenerateID("MedicalRecord", "MNR"))
    End Sub

    <Fact>
    Public Sub CertificateListShowsThePatient()
        ' Dcert lists the medical certificates through the MC view with the patient's name.
        Dim cer As Integer = New Random().Next(100000, 900000)
        ' The three inserts run in this order on one open connection: the visit takes
        ' MAX(PatientID) and the certificate MAX(OPDID), so each picks up the row inserted just
        ' before it only while no other writer adds rows in between.
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            For Each q In New String() {
                "INSERT INTO PatientDB (PName, Title, LedgerID, Entrydate) VALUES (@n, 'Mr', 1, @d)",
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 1, @d, '10:00', 1)",
                "INSERT INTO MedCertificate (CerID, OPDID, IllnessDetails, DisDate, Time) VALUES (@c, (SELECT MAX(OPDID) FROM OPDDB), 'Flu', @d, '11:00')"}
                Dim cmd As New SqlCommand(q, cn)
                cmd.Parameters.AddWithValue("@n", "Cert Patient")
                cmd.Parameters.AddWithValue("@d", Date.Today)
                cmd.Parameters.AddWithValue("@c", cer)
                cmd.ExecuteNonQuery()
            Next
        End Using
        Dim f As New VeldaBex.Dcert()
        f.Show()
        ' Setting SelectedNode in code raises the tree's selection events, so choosing the first
        ' child of the first root fills the certificate grid without a click.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(0)
        ' Single fails the test if the grid holds no row, or more than one row, with this
        ' certificate number in its first cell; cell 2 is expected to hold the patient's name.
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = cer)
        Assert.Equal("Cert Patient", row.Cells(2).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub CertificateOfAPatientWithoutPhotoShowsThePatient()
        ' Dcert: a click on the certificate of a patient registered without a photo shows that patient.
        Dim cer As Integer = New Random().Next(100000, 900000)
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'No Photo', @p0, 0)", Date.Today)
            Dim opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
            Dim cmd As New SqlCommand("INSERT INTO MedCertificate (CerID, OPDID, IllnessDetails, DisDate, Time) VALUES (@p0, @p1, 'Flu', @p2, '11:00')", cn)
            cmd.Parameters.AddWithValue("@p0", cer)
            cmd.Parameters.AddWithValue("@p1", opd)
            cmd.Parameters.AddWithValue("@p2", Date.Today)
            cmd.ExecuteNonQuery()
        End Using
        Dim f As New VeldaBex.Dcert()
        f.Show()
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(0)
        ClickRow(f.DataGridView1, cer)
        ' The main window's label is expected to join the title and the name with a full stop and
        ' a space: "Mr" and "No Photo" give "Mr. No Photo".
        Assert.Equal("Mr. No Photo", VeldaBex.My.MyProject.Forms.MDIParent1.L1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TreatmentListsTheChosenCategorysDrugsAndTheChosenDrugsTypes()
        ' ptreat: picking a category lists its drugs, picking a drug its types, and Add takes both.
        Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rx', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Rx', @p0, 0)", Date.Today)
            VeldaBex.glob.od = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            ' Two categories with two drugs each, and two types per drug, give eight type rows;
            ' drug names read like "B1" plus the tag, type names like "B2y" carry no tag, and each
            ' dose is "dose " plus the type name.
            For Each c In {"A", "B"}
                Dim cat = Insert(cn, "INSERT INTO FDrugCategary (Categary) VALUES (@p0)", c & tag)
                For Each d In {"1", "2"}
                    Dim drug = Insert(cn, "INSERT INTO FDDrugHead (DrugName, CatID) VALUES (@p0, @p1)", c & d & tag, cat)
                    For Each t In {"x", "y"}
                        Insert(cn, "INSERT INTO FDTDrugType (DrugID, DrugName, Dose, Method, Days, Instruction, DtypeID) VALUES (@p0, @p1, @p2, 'Oral', '5', 'After food', 0)", drug, c & d & t, "dose " & c & d & t)
                    Next
                Next
            Next
        End Using
        Dim f As New VeldaBex.ptreat
        f.Show()
        ' Selecting this run's B category raises its change event, which is expected to list only
        ' B's two drugs, in the order they were inserted.
        f.ComboBox1.SelectedIndex = f.ComboBox1.FindStringExact("B" & tag)
        Assert.Equal({"B1" & tag, "B2" & tag}, f.FDName.Items.Cast(Of Object).Select(Function(i) f.FDName.GetItemText(i)))
        ' Index 1 is "B2" plus the tag, so its types are B2x and B2y; choosing index 1 again takes
        ' B2y, whose dose must then appear in txtDoes.
        f.FDName.SelectedIndex = 1
        Assert.Equal({"B2x", "B2y"}, f.DType.Items.Cast(Of Object).Select(Function(i) f.DType.GetItemText(i)))
        f.DType.SelectedIndex = 1
        Assert.Equal("dose B2y", f.txtDoes.Text)
        Press(f.Button7)
        Dim line = f.DS.DrugsTreatDB.Rows(f.DS.DrugsTreatDB.Rows.Count - 1)
        Assert.Equal({"B2" & tag, "B2y", "dose B2y"}, {line(2), line(3), line(4)})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TreatmentVisitChosenKeepsItsDateAndItsLines()
        ' ptreat on an earlier visit: a line is edited, then one added, and the notes are saved.
        Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim visit As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rx', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Rx', @p0, 0)", Date.Today)
            VeldaBex.glob.od = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
            ' The treatment is dated ten days back and carries one drug line, so the later checks
            ' can tell whether saving kept the old date and whether the edit replaced the line or
            ' added another.
            visit = Insert(cn, "INSERT INTO TreatDB (OPDID, Note, Edate, Dignosis) VALUES (@p0, 'Rest', @p1, 'Fever')", VeldaBex.glob.od, Date.Today.AddDays(-10))
            Insert(cn, "INSERT INTO DrugsTreatDB (TreatID, DurgName, DrugType, Dose, Method, Days, Instructions) VALUES (@p0, @p1, 'Tab', '1', 'Oral', '5', 'After Food')", visit, "Drug" & tag)
        End Using
        VeldaBex.Permission.E = 1
        Dim f As New VeldaBex.ptreat
        f.Show()
        ' Choosing the first node of GEVisitHistory opens the earlier visit; OnDoubleClick is
        ' protected on Control, so it is invoked through reflection to load grid row 0 for
        ' editing, as a double-click would.
        f.GEVisitHistory.SelectedNode = f.GEVisitHistory.Nodes(0)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {EventArgs.Empty})
        ' The first Button7 press stores the edited dose on the loaded line; the second, after
        ' only the instructions change, adds a new line; Button3 then saves, so the visit must end
        ' with two lines and its original date.
        f.txtDoes.Text = "2"
        Press(f.Button7)
        f.txtInstructions.Text = "At Night"
        Press(f.Button7)
        Press(f.Button3)
        f.Dispose()
        Dim ds As New OPDDataSet()
        Assert.Equal(2, New VeldaBex.OPDDataSetTableAdapters.DrugsTreatDBTableAdapter().Fill(ds.DrugsTreatDB, visit))
        Call New TreatDBTableAdapter().Fill(ds.TreatDB, VeldaBex.glob.od)
        Assert.Equal(Date.Today.AddDays(-10), ds.TreatDB.FindByTreatID(visit).Edate)
    End Sub
End Class
