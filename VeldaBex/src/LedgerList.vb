''' <summary>
''' Lists ledgers in a grid and filters them by a ledger group picked from a tree. On load, the
''' groups table is filled, and ledgers are loaded only if none are in the dataset yet. The grid is
''' then bound to BndSrcLedgers, and crettree hangs each group under one of the fixed nodes already
''' in TreeView1. Picking a tree node at level 2 or 3 turns that node's Tag into a filter on
''' LedGroupID. Clicking a grid row stores its hidden ledger ID in GAtr, and a double-click sets
''' GAtr.FrmStatus to 1 before opening Ledger modally.
''' </summary>
Public Class LedgerList
    Private GAtr As New GlobAttributes
    ''' <summary>
    ''' Group ID taken from the last selected tree node at level 2 or 3, used only to build the
    ''' BndSrcLedgers filter.
    ''' </summary>
    Private RN As Integer

    Private Sub LedgerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        ' Ledgers already in the dataset are kept and not reloaded from the database; only an
        ' empty table is filled.
        Dim Ld As Integer = Me.VeldaBexDataSet.Ledgers.Rows.Count
        If Ld = 0 Then
            Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)

        End If

        ' With autogeneration off, the grid keeps its designer columns; column 0 is hidden from
        ' view but its value is still read by the Click handler.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.Columns(0).Visible = False
        DataGridView1.DataSource = BndSrcLedgers
        ' Must run after LedgerGroups is filled, and needs the three-level node skeleton under
        ' Nodes(0) to exist, or the index lookups throw.
        crettree()
        TreeView1.ExpandAll()
    End Sub

    Private Sub crettree()

        ' For each group row, column 3 chooses which fixed third-level node receives a child;
        ' column 2 is its text and column 0 goes in Tag as the filter value. For example, a row
        ' whose column 3 is 12 lands under Nodes(0).Nodes(0).Nodes(1), and a value matching no
        ' branch gets no node.
        For Each drv As DataRow In Me.VeldaBexDataSet.LedgerGroups
            If drv(3) = 6 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(NewNode1)
            End If
            If drv(3) = 12 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(NewNode1)
            End If
            If drv(3) = 15 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(NewNode1)
            End If
            If drv(3) = 3 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(0).Nodes.Add(NewNode1)
            End If
            If drv(3) = 4 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(1).Nodes.Add(NewNode1)
            End If
            If drv(3) = 7 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(2).Nodes.Add(NewNode1)
            End If
            If drv(3) = 17 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(3).Nodes.Add(NewNode1)
            End If
            If drv(3) = 27 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(4).Nodes.Add(NewNode1)
            End If
            If drv(3) = 18 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(1).Nodes(5).Nodes.Add(NewNode1)
            End If

            If drv(3) = 10 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(2).Nodes(0).Nodes.Add(NewNode1)
            End If
            If drv(3) = 14 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(2).Nodes(1).Nodes.Add(NewNode1)
            End If
            If drv(3) = 22 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(2).Nodes(2).Nodes.Add(NewNode1)
            End If
            If drv(3) = 9 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(3).Nodes(0).Nodes.Add(NewNode1)
            End If

            If drv(3) = 13 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(3).Nodes(1).Nodes.Add(NewNode1)
            End If
            If drv(3) = 20 Then
                Dim NewNode1 As New TreeNode(CStr(drv(2)))
                NewNode1.Tag = drv(0)
                TreeView1.Nodes(0).Nodes(3).Nodes(2).Nodes.Add(NewNode1)
            End If


        Next

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Nodes added by crettree sit at level 3, their fixed parents at level 2; selecting any
        ' other level leaves the current filter in place.
        If e.Node.Level = 2 Or e.Node.Level = 3 Then
            RN = e.Node.Tag
            ' A Tag of 5 gives the filter "LedGroupID =5", so the grid shows only ledgers in that
            ' group.
            BndSrcLedgers.Filter = "LedGroupID =" & RN
        End If
    End Sub

    Private Sub DataGridView1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' A click with no current row, such as on an empty grid, leaves the stored ledger ID
        ' unchanged.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim LstCRow As Integer = DataGridView1.CurrentRow.Index
        ' Reads the hidden first column, so that column must stay bound to the ledger ID.
        GAtr.LedgerID = DataGridView1.Item(0, LstCRow).Value()
        lblSelRec.Text = GAtr.LedgerID
    End Sub

    Private Sub DataGridView1_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Set before the modal dialog opens, alongside the LedgerID stored by the preceding row
        ' click.
        GAtr.FrmStatus = 1
        Ledger.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

    End Sub
End Class
