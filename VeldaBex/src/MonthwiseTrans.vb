''' <summary>
''' Loads the Balance rows for the ledger in GAtr.LedgerID and shows the sums of DR, CR and VAL in
''' labels lined up under the grid columns. Pressing Enter on a grid row copies that row's cells
''' into LedVouchers and G, then shows LedVouchers inside MDIParent1's right panel; Escape closes
''' the form.
''' </summary>
Public Class MonthwiseTrans
    Dim GAtr As New GlobAttributes
    Dim G As New glob


    Private Sub MonthwiseTrans_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BalanceTableAdapter.Fill(Me.VeldaBexViewDataSet.Balance, GAtr.LedgerID)
        DataGridView1.Focus()
        GT.Left = DataGridView1.Left
        ' GT spans the widths of columns 0, 1 and 3 (column 2 is skipped), so DTot and Ctot start
        ' under columns 4 and 5.
        GT.Width = DataGridView1.Columns(0).Width + DataGridView1.Columns(1).Width + DataGridView1.Columns(3).Width
        DTot.Left = GT.Right
        DTot.Width = DataGridView1.Columns(4).Width
        Ctot.Left = DTot.Right
        Ctot.Width = DataGridView1.Columns(5).Width
        Obal.Left = Ctot.Right
        Obal.Width = Ctot.Width

        With Me.VeldaBexViewDataSet.Balance
            ' An empty table shows 0 instead of a Compute result; for DR values 100.5 and 20, "F"
            ' formatting gives "120.50".
            DTot.Text = Format(CDbl(IIf(.Rows.Count = 0, 0, .Compute("Sum(DR)", " "))), "F")
            Ctot.Text = Format(CDbl(IIf(.Rows.Count = 0, 0, .Compute("Sum(CR)", " "))), "F")
            Obal.Text = Format(CDbl(IIf(.Rows.Count = 0, 0, .Compute("Sum(VAL)", " "))), "F")
        End With
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            GAtr.FrmStatus = 1
            G.od = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            G.UN = DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value
            LedVouchers.LName.Text = DataGridView1.Item(3, DataGridView1.CurrentRow.Index).Value
            LedVouchers.OB.Text = DataGridView1.Item(7, DataGridView1.CurrentRow.Index).Value
            LedVouchers.Cbal.Text = DataGridView1.Item(10, DataGridView1.CurrentRow.Index).Value
            LedVouchers.DRT.Text = DataGridView1.Item(4, DataGridView1.CurrentRow.Index).Value
            LedVouchers.CRT.Text = DataGridView1.Item(5, DataGridView1.CurrentRow.Index).Value
            ' This replaces the ledger ID used in Load with the ID in the selected row's column 2.
            GAtr.LedgerID = DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value
            ' A form must stop being top-level before it can be added as a child control of a
            ' panel.
            LedVouchers.TopLevel = False
            MDIParent1.SplitContainer1.Panel2.Controls.Add(LedVouchers)
            LedVouchers.Show()
        End If
    End Sub
End Class
