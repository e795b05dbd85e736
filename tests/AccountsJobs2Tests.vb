Imports Xunit

Public Class AccountsJobs2Tests

    ' A voucher deleted from the transaction list takes its lines with it, so no book counts them.
    <Fact>
    Public Sub DeletingAVoucherDeletesItsLines()
        FormsOpenTests.SignIn()
        Dim transID As Integer = CInt(New VeldaBex.VeldaBexDataSetTableAdapters.TransactionsTableAdapter().InsertQuery("J-DEL", Today, "Journal", "", "", "to delete"))
        Dim ds As New VeldaBex.VeldaBexDataSet
        For Each side As String In {"DR", "CR"}
            Dim line As VeldaBex.VeldaBexDataSet.TransactionDetailsRow = ds.TransactionDetails.NewTransactionDetailsRow()
            line.TransID = transID : line.TranType = side : line.LedgerID = If(side = "DR", 2, 1)
            line.DR = If(side = "DR", 25D, 0D) : line.CR = If(side = "CR", 25D, 0D)
            ds.TransactionDetails.AddTransactionDetailsRow(line)
        Next
        Dim lines As New VeldaBex.VeldaBexDataSetTableAdapters.TransactionDetailsTableAdapter()
        lines.Synchronize(ds.TransactionDetails, 0)

        Dim forms = VeldaBex.My.MyProject.Forms
        forms.TransactionList.Close()
        forms.MDIParent1.DisplayTransactionsToolStripMenuItem.PerformClick()
        Dim grid As DataGridView = forms.TransactionList.DataGridView1
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(0).Value) = transID).Cells(1)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name.Contains("MessageBox")).ToList()
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Yes").PerformClick()
                Next
            End Sub
        timer.Start()
        forms.TransactionList.DeleteToolStripButton.PerformClick()
        timer.Dispose()
        forms.TransactionList.Close()

        lines.Fill(ds.TransactionDetails, transID)
        Assert.Equal(0, ds.TransactionDetails.Count)
    End Sub
End Class
