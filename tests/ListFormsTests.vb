Imports System.Data.SqlClient
Imports Xunit

Public Class ListFormsTests

    ' A voucher in the transaction list can be reopened or deleted: once its row shows, Modify,
    ' Delete and the grid are enabled.
    <Fact>
    Public Sub TransactionListWithAVoucherEnablesModifyAndDelete()
        FormsOpenTests.SignIn()
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("PV-1", Today, "Payment", "", "", "rent"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
        line.TransID = transID : line.TranType = "DR" : line.LedgerID = 3 : line.DR = 25D : line.CR = 0D
        ds.TransactionDetails.AddTransactionDetailsRow(line)
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close()
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Dim list As VeldaBex.TransactionList = forms.TransactionList
        Assert.Contains(list.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Function(r) CInt(r.Cells(0).Value) = transID)
        Assert.True(list.ModifyToolStripButton.Enabled)
        Assert.True(list.DeleteToolStripButton.Enabled)
        Assert.True(list.DataGridView1.Enabled)
        list.Close()
    End Sub

    ' A form in the main window's panel stays in front of the panel's own controls after another
    ' panel form closes (Mono then stacks them in their order): the panel's bottom strip, where the
    ' Cash/Bank Book's Close button sits, does not cover the book, so it can be closed and reopened.
    <Fact>
    Public Sub PanelFormStaysInReachAfterAnotherPanelFormCloses()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.MDIParent1.CashBankBookToolStripMenuItem.PerformClick()
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        forms.TransactionList.Close()
        Dim book As VeldaBex.BankAc = forms.BankAc
        Dim panel As Panel = forms.MDIParent1.SplitContainer1.Panel2
        Dim bottom As Control = forms.MDIParent1.PanelBottom
        Assert.Same(book, panel.GetChildAtPoint(New Drawing.Point(bottom.Left + bottom.Width \ 2, bottom.Top + bottom.Height \ 2)))
        book.Close()
    End Sub

    ' In the bed list a bed chosen by keyboard (no click) and deleted is the one removed, not the
    ' busy bed listed first.
    <Fact>
    Public Sub BedListDeletesTheBedMovedTo()
        Dim ds As New AdminPassControle.OPDDataSet
        Dim w As DataRow = ds.Ward.NewRow
        w(1) = "Ward " & Guid.NewGuid().ToString("N").Substring(0, 8) : w(2) = "" : w(3) = Now : w(4) = 100
        ds.Ward.Rows.Add(w)
        Call New VeldaBex.OPDDataSetTableAdapters.WardTableAdapter().Update(ds.Ward)
        Dim beds As New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
        ds.Bed.Rows.Add(Nothing, w(0), "Busy", "", Now, "Busy with OPDID:  1", 1)
        beds.Update(ds.Bed)
        ds.Bed.Rows.Add(Nothing, w(0), "Free", "", Now, "Vacant", 0)
        beds.Update(ds.Bed)
        Dim busy As Integer = ds.Bed(0).BedID, free As Integer = ds.Bed(1).BedID

        Dim f As New VeldaBex.wbedlist
        f.Show()
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes(0).Nodes.Cast(Of TreeNode).Single(Function(n) n.Tag = w(0))
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = free).Cells(0)
        Press(AddressOf f.DeleteToolStripButton.PerformClick, answerYes:=True)
        f.Dispose()
        beds.Fill(ds.Bed)
        Assert.NotNull(ds.Bed.FindByBedID(busy))
        Assert.Null(ds.Bed.FindByBedID(free))
    End Sub

    ' A certificate is made for the visit clicked in the certificates list, also when that visit has
    ' no doctor (an empty doctor cell).
    <Fact>
    Public Sub CertificateListPicksTheClickedVisitWithoutDoctor()
        FormsOpenTests.SignIn()
        Dim noDoctor As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim doc = Insert(cn, "INSERT INTO DocDB (DocName, Type, Entrydate, LedgerID) VALUES ('Dr Rao', 1, @p0, 0)", Date.Today)
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'No doctor', @p0, 0)", Date.Today)
            noDoctor = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
            ' A later visit with a doctor heads the list, so it is the one chosen when the list opens.
            Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, @p1, @p2, '10:00', 0)", patient, doc, Date.Today)
        End Using
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.MDIParent1.MedicalCertificateToolStripMenuItem.PerformClick()
        Dim list As VeldaBex.OPDOCer = forms.OPDOCer
        ClickRow(list.DataGridView1, noDoctor)
        Dim f As New VeldaBex.MedicalCertificate
        f.Show()
        Assert.Equal(CStr(noDoctor), f.OPDID.Text)
        f.Dispose()
        list.Close()
    End Sub

    ' Delete in the address book removes the contact highlighted there, also when the highlight was
    ' moved without a click (arrow keys), not the contact clicked before.
    <Fact>
    Public Sub AddressBookDeletesTheHighlightedContact()
        FormsOpenTests.SignIn()
        Dim clicked, highlighted As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            clicked = Insert(cn, "INSERT INTO Abook (Title, Aname) VALUES ('Mr', 'Clicked')")
            highlighted = Insert(cn, "INSERT INTO Abook (Title, Aname) VALUES ('Mr', 'Highlighted')")
        End Using
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.MDIParent1.OptionsToolStripMenuItem.PerformClick()
        Dim list As VeldaBex.Abooklist = forms.Abooklist
        ClickThenHighlight(list.DataGridView1, clicked, highlighted)
        Press(AddressOf list.DeleteToolStripButton.PerformClick, True)
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Assert.Equal("Clicked", New SqlCommand("SELECT Aname FROM Abook WHERE AbookID IN (" & clicked & ", " & highlighted & ")", cn).ExecuteScalar())
        End Using
        list.Close()
    End Sub

    ' Admit in the visit list opens the bed screen on the visit highlighted there, also when the
    ' highlight was moved without a click (a search), not on the visit clicked before.
    <Fact>
    Public Sub VisitListAdmitsTheHighlightedVisit()
        FormsOpenTests.SignIn()
        Dim clicked, highlighted As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Two visits', @p0, 0)", Date.Today)
            clicked = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
            highlighted = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '11:00', 0)", patient, Date.Today)
        End Using
        Dim forms = VeldaBex.My.MyProject.Forms
        Dim list As VeldaBex.OPDO = forms.OPDO
        list.Show()
        ClickThenHighlight(list.DataGridView1, clicked, highlighted)
        Press(list.Button6)
        Assert.Equal(CStr(highlighted), forms.bedstatus.OPDid.Text)
        forms.bedstatus.Close()
        list.Close()
    End Sub

    ''' <summary>Clicks the row of the first id, then makes the row of the second current without a click.</summary>
    Private Shared Sub ClickThenHighlight(ByVal grid As DataGridView, ByVal clicked As Integer, ByVal highlighted As Integer)
        ClickRow(grid, clicked)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = highlighted).Cells(0)
    End Sub

    ' Delete in the lab test list removes the row made current in the grid (as the arrow keys do), not the first one.
    <Fact>
    Public Sub LabListDeletesTheCurrentRow()
        Dim first, second As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            first = Insert(cn, "INSERT INTO FHdesign (HName, Description, TypeID) VALUES ('Blood', '', 2)")
            second = Insert(cn, "INSERT INTO FHdesign (HName, Description, TypeID) VALUES ('Urine', '', 2)")
        End Using
        VeldaBex.Permission.D = 1
        Dim f As New VeldaBex.labdisplay
        f.Show()
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = second).Cells(0)
        Press(AddressOf f.DeleteToolStripButton.PerformClick, True)
        Dim t As New AdminPassControle.OPDDataSet.FHdesignDataTable
        Call New VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter().Fill(t)
        Assert.Equal({True, False}, {t.FindByFHHeadID(first) IsNot Nothing, t.FindByFHHeadID(second) IsNot Nothing})
        f.Dispose()
    End Sub

    ' The discharge list edits and prints the discharge highlighted there, also when the highlight
    ' was moved without a click (as a sort does), not the one listed first when it opened.
    <Fact>
    Public Sub DischargeListEditsAndPrintsTheHighlightedDischarge()
        FormsOpenTests.SignIn()
        Dim admit, discharge As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim patient = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID) VALUES ('Mr', 'Discharged', @p0, 0)", Date.Today)
            Dim opd = Insert(cn, "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES (@p0, 0, @p1, '10:00', 0)", patient, Date.Today)
            ' An admission not discharged, so the admission and discharge numbers differ.
            Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '10:00', '', 'General', 0)", opd, Date.Today)
            For Each d In {"Flu", "Cold"}
                admit = Insert(cn, "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES (@p0, '1', @p1, '10:00', '', 'General', 0)", opd, Date.Today)
                discharge = Insert(cn, "INSERT INTO Discharge (DisDate, dtime, AdmitID, Dignosis) VALUES (@p0, '10:00', @p1, @p2)", Date.Today, admit, d)
            Next
        End Using
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.MDIParent1.DischargeToolStripMenuItem1.PerformClick()
        Dim list As VeldaBex.Dislist = forms.Dislist
        list.DataGridView1.CurrentCell = list.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = discharge).Cells(0)
        Dim viewer As New Timer With {.Interval = 300}
        AddHandler viewer.Tick, Sub() Application.OpenForms.OfType(Of VeldaBex.ReportView)().ToList().ForEach(Sub(v) v.Close())
        viewer.Start()
        list.PrintToolStripButton.PerformClick()
        viewer.Dispose()
        Assert.Equal({discharge, admit}, {VeldaBex.glob.UP, VeldaBex.glob.od})
        list.ModifyToolStripButton.PerformClick()
        Dim edit As VeldaBex.FDischarge = forms.MDIParent1.SplitContainer1.Panel2.Controls.OfType(Of VeldaBex.FDischarge)().Single()
        Assert.Equal({CStr(discharge), CStr(admit), "Cold"}, {edit.DID.Text, edit.LAdmitID.Text, edit.Dignosis.Text})
        edit.Close()
        list.Close()
    End Sub

    ' Delete and Modify in a discharge list that shows no discharge (an ID searched for is not there)
    ' do nothing, where they threw on the missing row.
    <Fact>
    Public Sub EmptyDischargeListDeletesAndEditsNothing()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.MDIParent1.DischargeToolStripMenuItem1.PerformClick()
        Dim list As VeldaBex.Dislist = forms.Dislist
        list.ToolStripTextBox2.Text = "999999"
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.ToolStripTextBox2.TextBox, {New KeyEventArgs(Keys.D9)})
        Assert.Equal(0, list.DataGridView1.Rows.Count)
        ' Mono hands an exception thrown in the edit form's Load to Application.ThreadException.
        Dim failure As Exception = Nothing
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) failure = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            Press(AddressOf list.DeleteToolStripButton.PerformClick, True)
            list.ModifyToolStripButton.PerformClick()
            Application.DoEvents()
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Assert.Null(failure)
        Assert.Empty(forms.MDIParent1.SplitContainer1.Panel2.Controls.OfType(Of VeldaBex.FDischarge)())
        list.Close()
    End Sub

    ' The patient, doctor and contact lists show the clicked person's photo, or none: a person
    ' without one does not keep the photo of the person clicked before.
    <Fact>
    Public Sub PersonListsDropThePhotoOfThePersonBefore()
        FormsOpenTests.SignIn()
        Dim ids(5) As Integer
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString), bmp As New Drawing.Bitmap(4, 4), png As New IO.MemoryStream()
            bmp.Save(png, Drawing.Imaging.ImageFormat.Png)
            cn.Open()
            For i As Integer = 0 To 1
                Dim photo As Object = If(i = 0, CObj(png.ToArray()), DBNull.Value)
                ids(i) = Insert(cn, "INSERT INTO PatientDB (Title, PName, Entrydate, LedgerID, image) VALUES ('Mr', 'Photo', @p0, 0, @p1)", Date.Today, photo)
                ids(2 + i) = Insert(cn, "INSERT INTO DocDB (Title, DocName, Type, Entrydate, LedgerID, image) VALUES ('Dr', 'Photo', 0, @p0, 0, @p1)", Date.Today, photo)
                ids(4 + i) = Insert(cn, "INSERT INTO Abook (Title, Aname, image) VALUES ('Mr', 'Photo', @p0)", photo)
            Next
        End Using
        Dim patients As New VeldaBex.PLforOPD, doctors As New VeldaBex.Doctorlist, contacts As New VeldaBex.Abooklist
        Dim lists() As Form = {patients, doctors, contacts}
        Dim grids() As DataGridView = {patients.DataGridView1, doctors.DataGridView1, contacts.DataGridView1}
        For k As Integer = 0 To 2
            lists(k).Show()
            ClickRow(grids(k), ids(2 * k))
            Dim photo As Drawing.Image = VeldaBex.My.MyProject.Forms.MDIParent1.Mpic1.Image
            ClickRow(grids(k), ids(2 * k + 1))
            Assert.NotSame(photo, VeldaBex.My.MyProject.Forms.MDIParent1.Mpic1.Image)
        Next
        For Each f As Form In lists
            f.Dispose()
        Next
    End Sub
End Class
