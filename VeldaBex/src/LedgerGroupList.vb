''' <summary>
''' Lists ledger groups in a grid that a tree of natures and parent groups filters. On load the
''' table adapter fills the data set, the grid is bound to BndSrcLedGroups, and the root and its
''' first four child nodes are expanded. Choosing a tree node rewrites the binding source filter. A
''' click stores the current row's ID in GAtr, and a double-click opens LedgerGroup in modify mode.
''' </summary>
Public Class LedgerGroupList
    Dim GAtr As New GlobAttributes

    Private Sub LedgerGroupList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        'check count, if zero then fill again
        Dim Rcount As Integer = Me.VeldaBexDataSet.LedgerGroups.Rows.Count
        ' A second fill runs only when the first returned no rows.
        If Rcount = 0 Then
            'try filling make count not equal to zero; then proceed
            Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        End If
        'now bind datagridview
        Me.DataGridView1.AutoGenerateColumns = False
        ' Column 0 holds the group ID and stays hidden, but the click handler still reads it.
        Me.DataGridView1.Columns(0).Visible = False
        Me.DataGridView1.DataSource = Me.BndSrcLedGroups

        'expand fully
        Me.TreeView1.Nodes(0).Expand()
        ' The root must have at least four child nodes, or these calls throw during load.
        Me.TreeView1.Nodes(0).Nodes(0).Expand()
        Me.TreeView1.Nodes(0).Nodes(1).Expand()
        Me.TreeView1.Nodes(0).Nodes(2).Expand()
        Me.TreeView1.Nodes(0).Nodes(3).Expand()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer
        row = Me.DataGridView1.CurrentRow.Index
        GAtr.LedGroupID = Me.DataGridView1.Item(0, row).Value
        Me.lblSelRec.Text = GAtr.LedGroupID
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' This is set before ShowDialog so the dialog opens in modify mode.
        GAtr.FrmStatus = 1 ' 0 for new ; 1 for modify
        LedgerGroup.ShowDialog()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e.Node.Level = 1 Then
            Dim Id As Integer
            Id = e.Node.Tag
            ' For example, a level 1 node with Tag 3 gives the filter "NatureID =3".
            Me.BndSrcLedGroups.Filter = "NatureID =" & Id
        ElseIf (e.Node.Level = 2) Then
            Dim Id As Integer
            Id = e.Node.Tag
            Me.BndSrcLedGroups.Filter = "GroupUnder =" & Id
        Else
            ' The root "All Groups" has no Tag and lands here, so every row with
            ' LedGroupID > 0 shows.
            Me.BndSrcLedGroups.Filter = "LedGroupID>0"
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Opens Support modally, so this form waits until it closes.
        Support.ShowDialog()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
    End Sub

End Class
