''' <summary>
''' Lists title records grouped under head records and routes add, edit and delete requests for
''' them. Load fills both tables and hangs each head row under one of the tree's two second-level
''' nodes; picking a head node filters the grid to its titles, and any other node unbinds the grid.
''' New and Modify set G.FD and G.od and then open TitleGroup modally, while deleting removes the
''' row and saves at once. Each action first checks its Pr flag. Before each asetup call, currentId
''' must hold the grid's row count; asetup then reuses it for a record id.
''' </summary>
Public Class TitleDisplay
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' Index of the grid's current row, read again before each edit or delete.
    ''' </summary>
    Dim rind As Integer
    Dim currentId As Integer
    ''' <summary>
    ''' Tag of the last selected level-2 node, used in the grid filter and passed on by newentry; it
    ''' stays 0 until such a node is picked.
    ''' </summary>
    Dim RN As Integer
    Private Sub TitleDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        Me.FTdesignTableAdapter.Fill(Me.DS.FTdesign)
        Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
        Dim Pres As TreeNode
        ' Column 1 gives the node text and column 3 picks the branch. 0 goes under the root's
        ' first child, 1 under its second, and other values build a node that is never added. This
        ' expects the designer tree to already hold a root with two children.
        For Each XX As DataRow In DS.FHdesign.Rows

            Pres = New TreeNode(XX(1))
            TreeView1.ImageList = ImageList1
            If XX(3) = 0 Then

                Pres.Tag = XX("FHHeadID")
                TreeView1.Nodes(0).Nodes(0).Nodes.Add(Pres)
                Pres.ImageIndex = 3
                Pres.ForeColor = Color.DarkBlue
                Pres.SelectedImageIndex = 4

            End If

            If XX(3) = 1 Then

                Pres.Tag = XX("FHHeadID")
                TreeView1.Nodes(0).Nodes(1).Nodes.Add(Pres)
                Pres.ImageIndex = 3
                Pres.SelectedImageIndex = 4
                Pres.ForeColor = Color.DarkBlue

            End If

        Next
        TreeView1.ExpandAll()
        ' Selecting the root normally runs AfterSelect's else branch, so the grid starts unbound.
        TreeView1.SelectedNode = TreeView1.Nodes(0)


        ' Index 0 sorts by FTTitleID ascending through SelectedIndexChanged.
        ToolStripComboBox1.SelectedIndex = 0


        DataGridView1.AutoGenerateColumns = False
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub
    ''' <summary>
    ''' With a row count of zero this disables editing. Otherwise it swaps the count for column 0 of
    ''' the first row, so three rows whose first id is 17 leave currentId and G.od at 17.
    ''' </summary>
    Sub asetup()
        If currentId = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            currentId = DataGridView1.Item(0, 0).Value
            G.od = currentId
        End If
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        ' Level 1 copies its own tag into G.UP and level 2 copies its parent's, so G.UP always
        ' comes from a level-1 node. The root leaves G.UP unchanged.
        If e.Node.Level = 1 Then
            G.UP = e.Node.Tag
        End If
        If e.Node.Level = 2 Then
            RN = e.Node.Tag
            ' A tag of 5 gives the filter "FHHeadID =5".
            BindingSource2.Filter = "FHHeadID =" & RN
            DataGridView1.DataSource = BindingSource2

            G.UP = e.Node.Parent.Tag
        Else
            DataGridView1.DataSource = Nothing
        End If
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' If there is no current row, the error is swallowed and the previous currentId still goes
        ' to G.od and the label.
        Try
            rind = DataGridView1.CurrentRow.Index
            currentId = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = currentId
        lblSelRec.Text = currentId
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        editentry()
    End Sub
    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        Dim flag, msg, style
        ' The second button, No, is the default, so Enter cancels.
        style = vbYesNo + vbCritical + vbDefaultButton2    ' Define buttons.
        msg = "Delete Record, YES, continue!!"
        flag = MsgBox(msg, style, "")

        If flag = vbYes Then
            rind = DataGridView1.CurrentRow.Index
            currentId = DataGridView1.Item(0, rind).Value
            ' Find looks the row up by FTdesign's primary key, using the id in the grid's first
            ' column.
            Dim XX As DataRow = DS.FTdesign.Rows.Find(currentId)
            XX.Delete()
            ' Errors from saving reach DeleteToolStripButton_Click, which shows its message and
            ' refills.
            Me.FTdesignTableAdapter.Update(Me.DS.FTdesign)
            MsgBox("Record Succsesfully Deleted....")
        End If
        ' This runs on No as well, so the buttons and G.od are refreshed either way.
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' Refilling drops the pending deleted row, and the filter in use is set again.
            Dim f As String = BindingSource2.Filter
            Me.FTdesignTableAdapter.Fill(Me.DS.FTdesign)
            BindingSource2.Filter = f
        End Try
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' This replaces the head filter, so a search runs across all heads. Quotes are doubled and
        ' *, %, [ and ] bracketed, so typed text cannot break the filter expression.
        BindingSource2.Filter = "FTName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
        DataGridView1.DataSource = BindingSource2
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' 0 sorts by id, 1 by name A to Z and 2 by name Z to A.
        If ToolStripComboBox1.SelectedIndex = 0 Then DataGridView1.Sort(FTTitleID, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 1 Then DataGridView1.Sort(FTName, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 2 Then DataGridView1.Sort(FTName, System.ComponentModel.ListSortDirection.Descending)
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        If DataGridView1.Rows.Count = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.Rows.Count = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' G.FD 0 with G.od set to the selected head tag prepares TitleGroup for a new title.
    ''' </summary>
    Private Sub newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        Else
            G.FD = 0
            G.od = RN
            TitleGroup.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' G.FD 1 with G.od set to the current row's id prepares TitleGroup to edit that record.
    ''' </summary>
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        Else
            G.FD = 1
            rind = DataGridView1.CurrentRow.Index
            currentId = DataGridView1.Item(0, rind).Value
            G.od = currentId
            TitleGroup.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
