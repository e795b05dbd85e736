''' <summary>
''' Lists lab sub-tests (FTdesign rows) under their lab types. Selecting a type node filters the
''' grid through BindingSource2 on FHHeadID. The toolbar and double-click open Labsubtest after
''' checking the Permission flags A, E or D, passing the mode in G.FD and a key in G.od. currentId
''' is shared between the handlers: callers put the grid's row count in it before asetup, and the
''' click, edit and delete code put the selected sub-test ID in it. The search box and sort list
''' change the filter and order of the same binding.
''' </summary>
Public Class LABTitleDisplay
    Dim G As New glob
    Dim Pr As New Permission
    Dim rind As Integer
    Dim currentId As Integer
    Dim RN As Integer

    Private Sub LABTitleDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts in new mode, so a leftover edit flag from another form does not carry in.
        G.FD = 0
        Me.FTdesignTableAdapter.Fill(Me.DS.FTdesign)
        Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
        ' Lab types are the FHdesign rows with TypeID 2; each goes under the root with its
        ' FHHeadID in Tag.
        For Each XX As DataRow In DS.FHdesign.Rows
            If XX("TypeID") = 2 Then
                Dim t As New TreeNode(XX(1))
                t.Tag = XX("FHHeadID")
                TreeView1.Nodes(0).Nodes.Add(t)
            End If
        Next
        TreeView1.ExpandAll()
        ' Selecting the root leaves the grid unbound and empty.
        TreeView1.SelectedNode = TreeView1.Nodes(0)
        ToolStripComboBox1.SelectedIndex = 0
        DataGridView1.AutoGenerateColumns = False
        ' The row count goes into currentId because asetup reads it as its has-rows test.
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub

    Sub asetup()
        ' Zero rows disables Modify, Delete and the grid, so no code below reads a missing first
        ' row.
        If currentId = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            ' On entry currentId holds the row count; from here on it holds the first row's
            ' sub-test ID.
            currentId = DataGridView1.Item(0, 0).Value
            G.od = currentId
        End If
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e.Node.Level = 1 Then
            ' Level 1 nodes are the lab types added in Load, and their Tag is the FHHeadID. The
            ' root is level 0.
            RN = e.Node.Tag
            ' For RN 7 the filter is "FHHeadID =7".
            BindingSource2.Filter = "FHHeadID =" & RN
            DataGridView1.DataSource = BindingSource2
        Else
            DataGridView1.DataSource = Nothing
        End If
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            ' With no current row the exception is swallowed, and the previous currentId is kept
            ' and shown.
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
        ' vbDefaultButton2 makes No the default, so pressing Enter does not delete.
        Dim flag = MsgBox("Delete Record, YES, continue!!", vbYesNo + vbCritical + vbDefaultButton2, "")
        If flag = vbYes Then
            rind = DataGridView1.CurrentRow.Index
            currentId = DataGridView1.Item(0, rind).Value
            ' Grid column 0 holds the FTdesign key, and Rows.Find depends on that table's primary
            ' key.
            Dim XX As DataRow = DS.FTdesign.Rows.Find(currentId)
            XX.Delete()
            ' A failed save is thrown up to DeleteToolStripButton_Click, which reports it.
            Me.FTdesignTableAdapter.Update(Me.DS.FTdesign)
            MsgBox("Record Succsesfully Deleted....")
        End If
        ' The count is taken again so asetup disables the buttons when the last row is gone.
        currentId = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        ' A new entry passes FD 0 with the lab type in od. An edit passes FD 1 with the sub-test ID.
        G.FD = 0
        G.od = RN
        Labsubtest.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub

    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        rind = DataGridView1.CurrentRow.Index
        currentId = DataGridView1.Item(0, rind).Value
        G.od = currentId
        Labsubtest.ShowDialog()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            deleter()
        Catch ex As Exception
            ' Every exception from deleter gets this message. The table is then refilled from the
            ' database and the lab type filter put back.
            MsgBox("Record Is Used in another process ... !")
            Me.FTdesignTableAdapter.Fill(Me.DS.FTdesign)
            BindingSource2.Filter = "FHHeadID =" & RN
        End Try
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' The name filter replaces the type filter, so typing "Hb" lists every sub-test starting
        ' with Hb across all lab types.
        BindingSource2.Filter = "FTName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
        DataGridView1.DataSource = BindingSource2
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID, 1 by name A to Z, and 2 by name Z to A.
        If ToolStripComboBox1.SelectedIndex = 0 Then DataGridView1.Sort(FTTitleID, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 1 Then DataGridView1.Sort(FTName, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 2 Then DataGridView1.Sort(FTName, System.ComponentModel.ListSortDirection.Descending)
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' The enabled state follows the live row count, including rows added by filtering or
        ' rebinding.
        ModifyToolStripButton.Enabled = DataGridView1.Rows.Count > 0
        DeleteToolStripButton.Enabled = DataGridView1.Rows.Count > 0
        DataGridView1.Enabled = DataGridView1.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' Removing the last row disables Modify, Delete and the grid, the same as asetup does for zero
    ''' rows.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ModifyToolStripButton.Enabled = DataGridView1.Rows.Count > 0
        DeleteToolStripButton.Enabled = DataGridView1.Rows.Count > 0
        DataGridView1.Enabled = DataGridView1.Rows.Count > 0
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
