Imports System.Data.SqlClient
Imports Xunit

Public Class AccountsJobs2Tests

    ' A voucher deleted from the transaction list takes its lines with it, so no book counts them.
    <Fact>
    Public Sub DeletingAVoucherDeletesItsLines()
        FormsOpenTests.SignIn()
        ' The voucher is inserted directly through the adapter, and the value InsertQuery returns
        ' is taken as its TransID for the detail lines.
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("J-DEL", Today, "Journal", "", "", "to delete"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 2, 1)
            ' Ledger 2 is debited and ledger 1 is credited 25 each, giving one balanced voucher
            ' with two lines to delete.
            line.DR = If(side = "DR", 25D, 0D) : line.CR = If(side = "CR", 25D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        Dim lines As New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter()
        lines.Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        ' Closing the default instance first makes the menu item open a new TransactionList, whose
        ' grid is loaded after this voucher was added.
        forms.TransactionList.Close()
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Dim grid As DataGridView = forms.TransactionList.DataGridView1
        ' The voucher's row is found by its TransID in the first column and made current before
        ' Delete is pressed.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = transID).Cells(1)
        Press(AddressOf forms.TransactionList.DeleteToolStripButton.PerformClick, True)
        forms.TransactionList.Close()

        lines.Fill(ds.TransactionDetails, transID)
        ' A count of zero after refilling by TransID shows the lines went with the voucher.
        Assert.Equal(0, ds.TransactionDetails.Count)
    End Sub

    ' A new OPD bill starts on the first sales register, so a bill saved without picking one posts its lines.
    <Fact>
    Public Sub OPDBillSavedWithoutPickingARegisterPostsItsLines()
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The OPD visit is linked to its patient by MAX(PatientID), which this batch takes as
            ' the patient row it has just inserted.
            Dim cmd As New SqlCommand("INSERT INTO PatientDB (PName, LedgerID, Entrydate) VALUES ('Bill Patient', 3, @d); " &
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 0, @d, '10:00', 0)", cn)
            cmd.Parameters.AddWithValue("@d", Today)
            cmd.ExecuteNonQuery()
        End Using
        ' FrmStatus is set to 0 before the Invoice is created, and no register is picked before
        ' saving.
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim bill As New VeldaBex.Invoice
        bill.Show()
        Press(AddressOf bill.btnSave.PerformClick, True)
        bill.Close()

        Dim bills As New VeldaBex.VeldaBexDataSet.TransactionsDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().Fill(bills)
        Dim lines As New VeldaBex.VeldaBexDataSet.TransactionDetailsDataTable
        ' The newest OPD_Bill voucher, by descending TransID, is taken as the one this save
        ' posted, and it must hold two lines.
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Fill(lines, bills.Select("VouType = 'OPD_Bill'", "TransID DESC")(0)("TransID"))
        Assert.Equal(2, lines.Count)
    End Sub

    ' An OPD bill whose Other/Medicine box is cleared is refused, so no voucher is posted for it.
    <Fact>
    Public Sub OPDBillWithOtherClearedIsRefused()
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO PatientDB (PName, LedgerID, Entrydate) VALUES ('Other Patient', 3, @d); " &
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 0, @d, '10:00', 0)", cn)
            cmd.Parameters.AddWithValue("@d", Today)
            cmd.ExecuteNonQuery()
            ' Transactions are counted before and after the save, so a refused bill shows up as an
            ' unchanged count.
            Dim vouchers As New SqlCommand("SELECT COUNT(*) FROM Transactions", cn)
            Dim before As Integer = CInt(vouchers.ExecuteScalar())
            VeldaBex.GlobAttributes.FrmStatus = 0
            Dim bill As New VeldaBex.Invoice
            bill.Show()
            ' The box is focused before it is cleared, so that moving focus to the narration box
            ' leaves it.
            bill.txtFreight.Focus()
            bill.txtFreight.Text = ""
            bill.txtNarration.Focus() ' leaving the box works the final amount out again
            Assert.Equal(1, Press(AddressOf bill.btnSave.PerformClick, True))
            bill.Close()
            Assert.Equal(before, CInt(vouchers.ExecuteScalar()))
        End Using
    End Sub

    ' A ledger with no vouchers opens its months with zero totals.
    <Fact>
    Public Sub LedgerWithoutVouchersShowsZeroTotals()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The new ledger has no voucher lines, and its id is placed in GlobAttributes.LedgerID
            ' before MonthwiseTrans is created.
            VeldaBex.GlobAttributes.LedgerID = Insert(cn, "INSERT INTO Ledgers (LedgerName, LedGroupID) VALUES ('No vouchers', 1)")
        End Using
        ' Mono hands an exception thrown in Load to Application.ThreadException, not to Show.
        Dim failure As Exception = Nothing
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) failure = e.Exception
        AddHandler Application.ThreadException, handler
        Dim f As New VeldaBex.MonthwiseTrans
        f.Show()
        ' The handler is removed right after Show, so it cannot catch exceptions raised by later
        ' tests.
        RemoveHandler Application.ThreadException, handler
        Assert.Null(failure)
        ' An opening balance of 0.00 means a ledger with no vouchers yields zero rather than a
        ' blank or an error.
        Assert.Equal("0.00", f.Obal.Text)
        f.Dispose()
    End Sub
End Class
