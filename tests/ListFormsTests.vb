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
End Class
