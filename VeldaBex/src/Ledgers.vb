''' <summary>
''' Lists ledgers in a grid and lets the user pick one with double-click or Enter, storing its ID
''' and opening MonthwiseTrans as a child inside the main window's right split panel; Escape or
''' Button1 just closes the list.
''' </summary>
Public Class Ledgers

    Dim GAtr As New GlobAttributes

    Private Sub LedgerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        DataGridView1.AutoGenerateColumns = False
        ' Column 0 is hidden but still holds the ledger ID that formshower reads.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.DataSource = BndSrcLedgers

    End Sub
    Private Sub Ledgers_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Call formshower()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call formshower()
        End If
    End Sub

    Private Sub formshower()
        ' CurrentRow is Nothing when the grid is empty, so picking then does nothing.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = DataGridView1.CurrentRow.Index
        GAtr.LedgerID = DataGridView1.Item(0, i).Value
        ' Close does not end this method; the lines below still run and show MonthwiseTrans.
        Me.Close()

        MonthwiseTrans.TopLevel = False

        ' TopLevel must be turned off first: a top-level form
        ' cannot be added to a control's collection.
        MDIParent1.SplitContainer1.Panel2.Controls.Add(MonthwiseTrans)

        MonthwiseTrans.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
