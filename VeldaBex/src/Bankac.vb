''' <summary>
''' Shows cash-in-hand and bank account ledgers in two grids and totals them. On load, both tables
''' are filled from their adapters and each column is summed into a field. The two fields then feed
''' the grand total. Pressing Enter in either grid stores the current row's first-column value in
''' GAtr.LedgerID and embeds the MonthwiseTrans form in the main window's right-hand panel.
''' </summary>
Public Class BankAc
    Dim GAtr As New GlobAttributes
    Dim CashTot As Double
    Dim BTotals As Double

    Private Sub BankAc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BanBookBankAccsTableAdapter.Fill(Me.VeldaBexViewDataSet.BanBookBankAccs)
        Me.BbookCashinHandledgersTableAdapter.Fill(Me.VeldaBexViewDataSet.BbookCashinHandledgers)
        Dim Ds As DataTable
        Ds = VeldaBexViewDataSet.BbookCashinHandledgers
        ' Formatting with "F" and assigning the string back to the Double field rounds the sum to
        ' two decimals, so the grand total adds the rounded figures.
        CashTot = Format(CDbl(Ds.Compute("Sum(Cashvw)", " ")), "F")
        cashinhand.Text = Format(CashTot, "F")

        Dim Ds1 As DataTable
        Ds1 = VeldaBexViewDataSet.BanBookBankAccs
        BTotals = Format(CDbl(Ds1.Compute("Sum(BTot)", " ")), "F")
        Btotal.Text = Format(BTotals, "F")

        ' The Double sum is formatted with "F", so 1200.50 + 300.00 shows
        ' "1500.50".
        GT.Text = Format(CashTot + BTotals, "F")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            GAtr.LedgerID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            ' TopLevel must be False before the form is added to the panel's Controls, because
            ' WinForms rejects a top-level form as a child control.
            MonthwiseTrans.TopLevel = False
            MDIParent1.SplitContainer1.Panel2.Controls.Add(MonthwiseTrans)
            MonthwiseTrans.Show()
        End If

    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Works like the cash grid handler, but the ledger ID comes from the bank accounts
            ' grid.
            GAtr.LedgerID = DataGridView2.Item(0, DataGridView2.CurrentRow.Index).Value
            MonthwiseTrans.TopLevel = False
            MDIParent1.SplitContainer1.Panel2.Controls.Add(MonthwiseTrans)
            MonthwiseTrans.Show()
        End If
    End Sub
End Class
