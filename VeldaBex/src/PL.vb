''' <summary>
''' Profit-and-loss form: on load it fills the expense and income tables, sums each table's total
''' column, shows both nets and income minus expenses, then splits the form width between the two
''' grids.
''' </summary>
Public Class PL
    Dim totalincome As Double
    Dim totalexpese As Double
    Private Sub PL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.PLExpensesTableAdapter.Fill(Me.VeldaBexViewDataSet.PLExpenses)
        Me.PLIncomeTableAdapter.Fill(Me.VeldaBexViewDataSet.PLIncome)
        Dim totinc As DataTable
        totinc = Me.VeldaBexViewDataSet.PLIncome
        ' The blank filter sums every row. Format rounds to two decimals before the text is
        ' converted back to Double, so 12.3456 is stored as 12.35.
        Me.totalincome = Format(CDbl(totinc.Compute("Sum(ETotalIncome)", " ")), "F")
        TIncome.Text = "Net            " & Format(totalincome, "F")
        Dim totexp As DataTable
        totexp = Me.VeldaBexViewDataSet.PLExpenses
        Me.totalexpese = Format(CDbl(totexp.Compute("Sum(ETExpense)", " ")), "F")
        TExpenses.Text = "Net            " & Format(totalexpese, "F")
        Grand.Text = "Gross Amount            " & Format(totalincome - totalexpese, "F")

        ' Each grid gets half the form width minus 4. An 800-pixel form gives 396, and the income
        ' grid starts 8 pixels right of the expenses grid.
        Dim nw As Integer = Me.Size.Width / 2 - 4
        DataGridView2.Size = New System.Drawing.Size(nw, DataGridView2.Size.Height)
        DataGridView1.Left = DataGridView2.Right + 8
        DataGridView1.Size = New System.Drawing.Size(nw, DataGridView1.Size.Height)
        TExpenses.Width = DataGridView2.Size.Width
        TIncome.Width = DataGridView1.Width
        TIncome.Left = DataGridView1.Left
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
