Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The tests sign in, seed vouchers through the table adapters or plain SQL, drive the forms as a
''' user would, then check the form state and the database; forms are closed first so they reload
''' from the database.
''' </summary>
Public Class AccountsJobsTests

    ' A debit note saved from its menu reopens from the transaction list with its lines.
    <Fact>
    Public Sub DebitNoteReopensFromTheTransactionList()
        FormsOpenTests.SignIn()
        ' The voucher header goes in first so that its new TransID can be stamped on both detail
        ' lines. The last InsertQuery argument is the text the test later expects in txtAddress.
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("DN-1", Today, "Debit Note", "", "", "returned drugs"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        ' Two balancing lines: ledger 3 is debited 40 and ledger 1 is credited 40, so the note's
        ' totals agree.
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 3, 1)
            line.DR = If(side = "DR", 40D, 0D) : line.CR = If(side = "CR", 40D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        ' Writes the two new detail rows to the database so the note can load them when reopened.
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close() : forms.DebitNote.Close() ' reopened, they load afresh
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Dim grid As DataGridView = forms.TransactionList.DataGridView1
        ' First throws if the list does not show the new voucher, so the test fails here rather
        ' than opening some other voucher.
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = transID)
        ' Making a cell of this row current selects the voucher that Modify opens.
        grid.CurrentCell = row.Cells(1)
        forms.TransactionList.ModifyToolStripButton.PerformClick()

        Dim note As VeldaBex.DebitNote = forms.DebitNote
        Assert.Equal("returned drugs", note.txtAddress.Text)
        ' Two lines show that the note loaded this voucher's details rather than an empty table.
        Assert.Equal(2, note.VeldaBexDataSet.TransactionDetails.Count)
        note.Close()
        forms.TransactionList.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0 ' as the menus leave it for the next new voucher
    End Sub

    ' A payment reopened on cash ledgers hides its cheque fields, and updating it stores no cheque.
    <Fact>
    Public Sub PaymentUpdatedWithoutBankLedgerStoresNoCheque()
        FormsOpenTests.SignIn()
        Dim vouchers As New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter()
        ' The voucher is stored with a cheque number and date so the test can see the update clear
        ' them.
        Dim transID As Integer = CInt(vouchers.InsertQuery("PV-CHQ", Today, "Payment", "CHQ-7", "01/04/2024", "paid in cash"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            ' Ledger 1 is debited and ledger 3 credited, 60 each; on these ledgers the reopened
            ' form is expected to hide its cheque panel.
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 1, 3)
            line.DR = If(side = "DR", 60D, 0D) : line.CR = If(side = "CR", 60D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close() : forms.Payment.Close() ' reopened, they load afresh
        ' Sets the shared state that Modify would set, so Show loads this voucher for update
        ' without going through the list.
        VeldaBex.GlobAttributes.TransactionID = transID
        VeldaBex.GlobAttributes.FrmStatus = 1 ' as Modify on the transaction list sets it
        Dim payment As VeldaBex.Payment = forms.Payment
        payment.Show()
        Assert.False(payment.PnlTranMode.Visible)
        ' Saving with the cheque panel hidden must write an empty cheque number over CHQ-7.
        Press(payment.btnSave)
        payment.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0

        ' A fresh table filled from the database checks what was stored, not what the form holds.
        Dim saved As New VeldaBex.VeldaBexDataSet.TransactionsDataTable
        vouchers.Fill(saved)
        Assert.Equal("", saved.FindByTransID(transID).ChequeNo)
    End Sub

    ' A journal typed line by line into its grid keeps each line, and DR 500 against CR 300 is refused.
    <Fact>
    Public Sub JournalTypedIntoTheGridKeepsItsLinesAndRefusesAnImbalance()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        ' Closing first and setting FrmStatus to 0 makes the next Show open an empty journal for a
        ' new voucher.
        forms.Journal.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim journal As VeldaBex.Journal = forms.Journal
        journal.Show()
        Dim grid As DataGridView = journal.DataGridView1
        ' Column 2 holds DR/CR, 3 the ledger name, 4 the debit and 5 the credit. The first line's
        ' side is left as it is, and the test expects it to be DR.
        Type(grid, 3, 0, "OPD Charges") : Type(grid, 4, 0, "500")
        Type(grid, 2, 1, "CR") : Type(grid, 3, 1, "IPD Charges") : Type(grid, 5, 1, "300")
        ' Moving to the third row ends the second line's edit, so it reaches the dataset before
        ' the count.
        grid.CurrentCell = grid(2, 2)

        Dim lines = journal.VeldaBexDataSet.TransactionDetails
        Assert.Equal(2, lines.Count)
        Assert.Equal({"DR", "CR"}, {lines(0).TranType, lines(1).TranType})
        ' The typed ledger names resolve to LedgerIDs 1 and 2.
        Assert.Equal({1, 2}, {lines(0).LedgerID, lines(1).LedgerID})
        ' Totals show two decimals: 500 typed reads back as 500.00.
        Assert.Equal({"500.00", "300.00"}, {journal.txtDebit.Text, journal.txtCredit.Text})
        ' 500 against 300 leaves 200 unbalanced. The test expects Press to report 1 for this
        ' refused save, and both lines must still be in the dataset afterwards.
        Assert.Equal(1, Press(AddressOf journal.btnSave.PerformClick))
        Assert.Equal(2, lines.Count)
        journal.Close()
    End Sub

    ' SQL Server refuses a line whose amount is too large for the decimal(18,2) columns; the stand-in
    ' stores it, so this index refuses it there too (abs of the smallest integer overflows).
    Friend Const RefuseHugeAmounts As String = "CREATE INDEX HugeAmount ON TransactionDetails (abs(CASE WHEN DR + CR >= 10000000000000000 THEN -9223372036854775807 - 1 ELSE 0 END))"

    ' A journal whose third line is refused posts nothing and keeps its lines and number; saved again
    ' with that amount put right, it is posted once with all four lines.
    <Fact>
    Public Sub JournalWithARefusedLineIsNotPostedAndKeepsItsLines()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.Journal.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim journal As VeldaBex.Journal = forms.Journal
        journal.Show()
        Dim grid As DataGridView = journal.DataGridView1
        ' Four balanced lines: 1 against 1, then 10000000000000000 against 10000000000000000. The
        ' totals agree, so only the size of the amounts can cause a refusal.
        Type(grid, 3, 0, "OPD Charges") : Type(grid, 4, 0, "1")
        Type(grid, 2, 1, "CR") : Type(grid, 3, 1, "IPD Charges") : Type(grid, 5, 1, "1")
        Type(grid, 2, 2, "DR") : Type(grid, 3, 2, "OPD Charges") : Type(grid, 4, 2, "10000000000000000")
        Type(grid, 2, 3, "CR") : Type(grid, 3, 3, "IPD Charges") : Type(grid, 5, 3, "10000000000000000")
        ' Moving to a fifth row ends the fourth line's edit.
        grid.CurrentCell = grid(2, 4)
        ' The document number is kept to check that the refused save does not use it up.
        Dim docNo As String = journal.txtDocNo.Text
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim vouchers As New SqlCommand("SELECT COUNT(*) FROM Transactions", cn)
            Dim lines As New SqlCommand("SELECT COUNT(*) FROM TransactionDetails", cn)
            ' Runs both counts again on each call, giving the voucher and detail row totals to
            ' compare before and after.
            Dim counts = Function() New Integer() {CInt(vouchers.ExecuteScalar()), CInt(lines.ExecuteScalar())}
            Dim before() As Integer = counts()
            ' From here the database refuses any detail row whose DR + CR reaches
            ' 10000000000000000. DR 1 gives abs(0), but DR 10000000000000000 gives abs of the
            ' smallest bigint, which overflows.
            Call New SqlCommand(RefuseHugeAmounts, cn).ExecuteNonQuery()
            Try
                Assert.Equal(1, Press(AddressOf journal.btnSave.PerformClick))
            Finally
                ' The index is dropped in Finally so it never outlives this save and cannot refuse
                ' rows in other tests.
                Call New SqlCommand("DROP INDEX HugeAmount", cn).ExecuteNonQuery()
            End Try
            ' Equal counts show that no voucher header was kept for the refused save either.
            Assert.Equal(before, counts())
            Assert.Equal(4, journal.VeldaBexDataSet.TransactionDetails.Count)
            Assert.Equal(docNo, journal.txtDocNo.Text)

            Type(grid, 4, 2, "2") : Type(grid, 5, 3, "2")
            Assert.Equal(0, Press(AddressOf journal.btnSave.PerformClick))
            ' The database gains one voucher and exactly four detail rows, so the refused save
            ' left nothing to double up.
            Assert.Equal({before(0) + 1, before(1) + 4}, counts())
        End Using
        journal.Close()
    End Sub

    ' A debit note whose changed lines are refused stays open for update with the changes, and
    ' updates once they are put right.
    <Fact>
    Public Sub DebitNoteWithRefusedLinesStaysOpenWithTheChanges()
        FormsOpenTests.SignIn()
        ' A stored note with DR 40 on ledger 3 and CR 40 on ledger 1, which is opened for update
        ' below.
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("DN-2", Today, "Debit Note", "", "", "to change"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 3, 1)
            line.DR = If(side = "DR", 40D, 0D) : line.CR = If(side = "CR", 40D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        ' The adapter is kept so the lines can be read back at the end.
        Dim lines As New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter()
        lines.Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close() : forms.DebitNote.Close() ' reopened, they load afresh
        VeldaBex.GlobAttributes.TransactionID = transID
        VeldaBex.GlobAttributes.FrmStatus = 1 ' as Modify on the transaction list sets it
        Dim note As VeldaBex.DebitNote = forms.DebitNote
        note.Show()
        ' Both sides get the same huge amount, so the note stays balanced and only the database
        ' refuses it.
        Type(note.DataGridView1, 4, 0, "10000000000000000") : Type(note.DataGridView1, 5, 1, "10000000000000000")
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The refusing index exists only around this one save.
            Call New SqlCommand(RefuseHugeAmounts, cn).ExecuteNonQuery()
            Try
                Assert.Equal(1, Press(AddressOf note.btnSave.PerformClick))
            Finally
                Call New SqlCommand("DROP INDEX HugeAmount", cn).ExecuteNonQuery()
            End Try
        End Using
        ' The button still reading Update shows the form stayed in update mode instead of turning
        ' into a new voucher.
        Assert.Equal("Update", note.btnSave.Text)
        ' The typed amount is still in the form's dataset, so the user's changes are not lost.
        Assert.Equal(10000000000000000D, note.VeldaBexDataSet.TransactionDetails(0).DR)
        Type(note.DataGridView1, 4, 0, "50") : Type(note.DataGridView1, 5, 1, "50")
        ' 50 against 50 fits the columns, and the test expects Press to report 0 for this save.
        Assert.Equal(0, Press(AddressOf note.btnSave.PerformClick))
        note.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0

        ' Reads this voucher's lines back from the database to confirm the update stored 50 on the
        ' credit side.
        lines.Fill(ds.TransactionDetails, transID)
        Assert.Equal(50D, ds.TransactionDetails.Select("TranType = 'CR'")(0)("CR"))
    End Sub

    ' A payment opened after an OPD bill was saved starts without the bill's lines, so it cannot
    ' move them, although the transaction list was loaded before the bill.
    <Fact>
    Public Sub NewPaymentAfterAnOPDBillStartsWithoutItsLines()
        FormsOpenTests.SignIn()
        ' A payment already stored, so the transaction list has rows loaded before the bill.
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("PV-1", Today, "Payment", "", "", "paid"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 1, 3)
            line.DR = If(side = "DR", 30D, 0D) : line.CR = If(side = "CR", 30D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Synchronize(ds.TransactionDetails, 0)
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close() : forms.Payment.Close()
        ' The list is opened before the bill exists, the order the test's comment describes.
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The patient row goes in first, and the visit takes its PatientID through
            ' MAX(PatientID), so the two statements must run in this order in one batch.
            Dim cmd As New SqlCommand("INSERT INTO PatientDB (PName, LedgerID, Entrydate) VALUES ('Paying Patient', 3, @d); " &
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 0, @d, '10:00', 0)", cn)
            cmd.Parameters.AddWithValue("@d", Today)
            cmd.ExecuteNonQuery()
        End Using
        ' FrmStatus 0 makes the invoice open as a new bill.
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim bill As New VeldaBex.Invoice
        bill.Show()
        ' True answers Yes to the questions the save asks.
        Press(AddressOf bill.btnSave.PerformClick, True)
        bill.Close()

        Dim payment As VeldaBex.Payment = forms.Payment
        payment.Show()
        ' The new payment's detail table holds no rows, so saving it cannot re-post the bill's
        ' lines.
        Assert.Equal(0, payment.VeldaBexDataSet.TransactionDetails.Count)
        payment.Close()
        forms.TransactionList.Close()
    End Sub

    ''' <summary>Types the text into the grid's cell as the user does: enters the cell, edits it, leaves the edit.</summary>
    Private Shared Sub Type(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer, ByVal text As String)
        ' Entering the cell gives BeginEdit a target. BeginEdit(True) selects the cell's existing
        ' text, so the new text replaces it.
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' EndEdit commits the editing control's text to the cell and its bound row, as leaving the
        ' cell does.
        grid.EndEdit()
    End Sub

    ' A new ledger group takes its primary group, level and nature from the group it is put under,
    ' also when the group list has not been opened before.
    <Fact>
    Public Sub LedgerGroupTakesItsNatureFromTheGroupAbove()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        ' Emptying the group list's table makes it look as if the list was never opened, so the
        ' dialog cannot take the parent's details from it.
        forms.LedgerGroupList.VeldaBexDataSet.LedgerGroups.Clear()
        forms.LedgerGroup.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim dialog As VeldaBex.LedgerGroup = forms.LedgerGroup
        dialog.Show()
        ' The tick count makes the name unique, so the Single below finds only this row.
        Dim name As String = "Staff Advances " & Now.Ticks
        dialog.txtGroupName.Text = name
        dialog.cmbGroupUnder.SelectedValue = 6 ' Current Assets
        dialog.btnSave.PerformClick()
        dialog.Close()

        Dim groups As New VeldaBex.VeldaBexDataSet.LedgerGroupsDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgerGroupsTableAdapter().Fill(groups)
        ' Single fails on no match or on a duplicate, so one save must have stored exactly one
        ' group.
        Dim saved As VeldaBex.VeldaBexDataSet.LedgerGroupsRow = groups.Select("GroupName = '" & name & "'").Cast(Of VeldaBex.VeldaBexDataSet.LedgerGroupsRow)().Single()
        ' Group 6 is expected as both parent and primary group, with level 2 and nature 1.
        Assert.Equal(6, saved.GroupUnder)
        Assert.Equal(6, saved.PriGroupID)
        Assert.Equal(2, saved.GroupLevel)
        Assert.Equal(1, saved.NatureID)
    End Sub

    ' A group that cannot be saved keeps what was typed, and is saved once put right.
    <Fact>
    Public Sub LedgerGroupNotSavedKeepsTheInput()
        FormsOpenTests.SignIn()
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.LedgerGroup.Close()
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim dialog As VeldaBex.LedgerGroup = forms.LedgerGroup
        dialog.Show()
        Dim name As String = "Advances " & Now.Ticks
        ' Fifty trailing x characters make a name the save refuses, and the text box must still
        ' hold all of it afterwards.
        dialog.txtGroupName.Text = name & New String("x"c, 50)
        dialog.cmbGroupUnder.SelectedValue = 6
        Press(dialog.btnSave)
        Assert.Equal(name & New String("x"c, 50), dialog.txtGroupName.Text)
        dialog.txtGroupName.Text = name
        ' The shortened name saves; the Single below also proves that the refused attempt stored
        ' nothing.
        Press(dialog.btnSave)
        dialog.Close()
        Dim groups As New VeldaBex.VeldaBexDataSet.LedgerGroupsDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.LedgerGroupsTableAdapter().Fill(groups)
        Assert.Single(groups.Select("GroupName = '" & name & "'"))
    End Sub
End Class
