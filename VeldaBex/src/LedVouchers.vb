''' <summary>
''' Lists a ledger's vouchers in a grid: on load it fills the dataset for GAtr.LedgerID, hides the
''' first column, narrows rows to one month and year when GAtr.FrmStatus is 1, then binds the grid;
''' the Close button or Escape in the grid closes it.
''' </summary>
Public Class LedVouchers
    Dim GAtr As New GlobAttributes
    Dim G As New glob
    Dim Tbl As DataTable
    Private Sub LedVouchers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgerVouchersTableAdapter.Fill(Me.VeldaBexViewDataSet.LedgerVouchers, GAtr.LedgerID)

        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Columns(0).Visible = False

        If GAtr.FrmStatus = 1 Then
            ' MonthN is compared as quoted text and Year as a number; for any other FrmStatus no
            ' filter is set, so every filled row shows and lblPeriod keeps its designer text.
            BndSrcLedgerVouchers.Filter = "MonthN = '" & G.UN & "' And Year =" & G.od
            lblPeriod.Text = "Month : " & G.UN & ", Year : " & G.od
        End If

        ' Binding comes after the filter, so the grid shows only matching rows.
        DataGridView1.DataSource = BndSrcLedgerVouchers
        DataGridView1.Focus()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
