Imports System.Data.SqlClient
Imports Xunit

Public Class BillsTests

    ' An IPD bill's voucher charges the total of its items, as the bill shows it.
    <Fact>
    Public Sub IPDBillChargesItsItemsTotal()
        Dim lines As New VeldaBex.VeldaBexDataSet.TransactionDetailsDataTable
        ' Reads back the detail lines of the voucher that SaveIPDBill returns.
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter().Fill(lines, SaveIPDBill())
        ' Rate 1000 less 10 % discount is 900, and 5 % tax on that adds 45, giving 945.
        Assert.Equal(945D, CDec(lines.Select("TranType = 'DR'")(0)("DR")))
    End Sub

    ' Deleting an IPD bill's voucher from the transaction list takes its invoice and items with it.
    <Fact>
    Public Sub DeletingABillsVoucherDeletesItsInvoiceAndItems()
        Dim transID As Integer = SaveIPDBill()
        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close()
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Dim grid As DataGridView = forms.TransactionList.DataGridView1
        ' Making the new voucher's row current ensures Delete removes it rather than the first
        ' row.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = transID).Cells(1)
        ' True answers Yes to the delete confirmation.
        Press(AddressOf forms.TransactionList.DeleteToolStripButton.PerformClick, True)
        forms.TransactionList.Close()

        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' Counts the bill's invoices plus any InvItems rows whose invoice no longer exists, so
            ' 0 means both went with the voucher. The orphan count covers the whole table, so
            ' leftovers from other bills also fail it.
            Dim left As New SqlCommand("SELECT (SELECT COUNT(*) FROM Invoice WHERE TransID = @t) + (SELECT COUNT(*) FROM InvItems WHERE InvoiceID NOT IN (SELECT InvoiceID FROM Invoice))", cn)
            left.Parameters.AddWithValue("@t", transID)
            Assert.Equal(0, CInt(left.ExecuteScalar()))
        End Using
    End Sub

    ' An OPD or IPD bill whose lines are refused (an amount too large for the decimal columns) posts
    ' no voucher; saved again with the amount put right, each posts one.
    <Fact>
    Public Sub BillsWithARefusedLineAreNotPosted()
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' Builds the patient, visit and admission in order, each taking the newest key of the
            ' row before it through MAX, so both bills have a visit and an admission to bill.
            Dim cmd As New SqlCommand("INSERT INTO PatientDB (PName, LedgerID, Entrydate) VALUES ('Refused Patient', 3, @d); " &
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 0, @d, '10:00', 0); " &
                "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES ((SELECT MAX(OPDID) FROM OPDDB), 'B1', @d, '11:00', 'fever', 'General', 300)", cn)
            cmd.Parameters.AddWithValue("@d", Today)
            cmd.ExecuteNonQuery()
            Dim vouchers As New SqlCommand("SELECT COUNT(*) FROM Transactions", cn)
            Dim before As Integer = CInt(vouchers.ExecuteScalar())
            VeldaBex.GlobAttributes.FrmStatus = 0
            Dim opd As New VeldaBex.Invoice, ipd As New VeldaBex.AdInvoice
            opd.Show()
            ' Freight is set between focusing its box and moving focus away, as a user typing and
            ' leaving the box would.
            opd.txtFreight.Focus()
            opd.txtFreight.Text = "10000000000000000"
            opd.txtNarration.Focus()
            ipd.Show()
            ' One item at rate 10000000000000000 with no tax or discount gives a line too large
            ' for the columns.
            ipd.VeldaBexDataSet.InvItems.Rows.Add(Nothing, 0, 1, 10000000000000000D, 0D, 0D)
            Call New SqlCommand(AccountsJobsTests.RefuseHugeAmounts, cn).ExecuteNonQuery()
            Try
                Press(AddressOf opd.btnSave.PerformClick, True)
                ' Both saves run while the index refuses huge amounts, so neither should add a
                ' voucher.
                Press(AddressOf ipd.btnSave.PerformClick, True)
            Finally
                Call New SqlCommand("DROP INDEX HugeAmount", cn).ExecuteNonQuery()
            End Try
            ' The count is unchanged, so the refused bills left no voucher header behind.
            Assert.Equal(before, CInt(vouchers.ExecuteScalar()))

            opd.txtFreight.Focus()
            ' Freight 100 fits the columns, so the OPD bill can now save.
            opd.txtFreight.Text = "100"
            opd.txtNarration.Focus()
            Press(AddressOf opd.btnSave.PerformClick, True)
            ' Rate 1000 makes the IPD item line storable.
            ipd.VeldaBexDataSet.InvItems(0).Rate = 1000D
            Press(AddressOf ipd.btnSave.PerformClick, True)
            ' Two more vouchers, one per bill, and none from the refused attempts.
            Assert.Equal(before + 2, CInt(vouchers.ExecuteScalar()))
            opd.Close()
            ipd.Close()
        End Using
    End Sub

    ''' <summary>Saves a new IPD bill of one item (rate 1000, tax 5 %, discount 10 %) for a new admission; returns its voucher.</summary>
    Private Shared Function SaveIPDBill() As Integer
        FormsOpenTests.SignIn()
        Using cn As New SqlConnection(VeldaBex.My.MySettings.Default.OPDConnectionString)
            cn.Open()
            ' The batch chains patient, visit and admission through MAX of the key inserted just
            ' before, giving the bill an admission to charge.
            Dim cmd As New SqlCommand("INSERT INTO PatientDB (PName, LedgerID, Entrydate) VALUES ('Admitted Patient', 3, @d); " &
                "INSERT INTO OPDDB (PatientID, DoctID, Edate, Etime, MRNID) VALUES ((SELECT MAX(PatientID) FROM PatientDB), 0, @d, '10:00', 0); " &
                "INSERT INTO Admit (OPDID, BedID, AdmitDate, Time, Dignosis, Ward, wcharge) VALUES ((SELECT MAX(OPDID) FROM OPDDB), 'B1', @d, '11:00', 'fever', 'General', 300)", cn)
            cmd.Parameters.AddWithValue("@d", Today)
            cmd.ExecuteNonQuery()
        End Using
        VeldaBex.GlobAttributes.FrmStatus = 0
        Dim bill As New VeldaBex.AdInvoice
        bill.Show()
        ' The last three values are rate 1000, tax 5 and discount 10.
        bill.VeldaBexDataSet.InvItems.Rows.Add(Nothing, 0, 1, 1000D, 5D, 10D)
        Press(AddressOf bill.btnSave.PerformClick, True)
        bill.Close()

        Dim bills As New VeldaBex.VeldaBexDataSet.TransactionsDataTable
        Call New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().Fill(bills)
        ' Takes the highest TransID among Admit_Bill vouchers, which is the bill just saved; the
        ' Object result is converted to Integer on return.
        Return bills.Select("VouType = 'Admit_Bill'", "TransID DESC")(0)("TransID")
    End Function
End Class
