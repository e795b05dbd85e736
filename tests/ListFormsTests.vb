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
End Class
