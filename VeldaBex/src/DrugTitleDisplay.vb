''' <summary>
''' Shows drug heads in a tree and lists the matching drug types in a grid, with toolbar actions to
''' add, edit, delete, search and sort them. Picking a third-level tree node filters BindingSource2
''' by that head's DrugID and binds it to the grid. After each refresh, asetup enables or disables
''' the controls and picks the first row's id as the default target. The add and edit paths set G.FD
''' and G.od before opening the DrugType dialog. Delete works on the in-memory FDTDrugType table and
''' writes the change back through its adapter.
''' </summary>
Public Class DrugTitleDisplay
    Dim G As New glob
    Dim Pr As New Permission
    Dim rind As Integer
    ''' <summary>
    ''' a is reused: it first holds a grid row count, then asetup replaces it with a row's
    ''' first-column value, which deleter uses as the key. RN holds the selected head's DrugID and
    ''' stays 0 until a level-2 node is picked.
    ''' </summary>
    Dim a, RN As Integer

    Private Sub DrugTitleDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        RN = 0

        ' The drug type table is filled before any filter is applied, so the later filters only
        ' narrow rows that are already loaded.
        Me.FDTDrugTypeTableAdapter.Fill(Me.DS.FDTDrugType)

        Me.FDDrugHeadTableAdapter.Fill(Me.DS.FDDrugHead)
        Dim aNode As System.Windows.Forms.TreeNode

        Dim row As DataRow
        ' Each head row becomes a child of the root's first child, which puts it at tree level 2,
        ' the only level AfterSelect filters on. Its text comes from column 1 and its Tag holds
        ' its DrugID.
        For Each row In Me.DS.FDDrugHead.Rows
            aNode = New System.Windows.Forms.TreeNode(CType(row(1), String))
            aNode.Tag = row("DrugID")
            Me.TreeView1.Nodes(0).Nodes(0).Nodes.Add(aNode)
            aNode.ImageIndex = 2
            aNode.SelectedImageIndex = 3
        Next

        Me.TreeView1.ExpandAll()
        Me.TreeView1.SelectedNode = Me.TreeView1.Nodes(0)

        Me.DataGridView1.AutoGenerateColumns = False
        ' Index 0 sorts the grid by DrugTypeID ascending through the SelectedIndexChanged handler.
        Me.ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub asetup()
        ' Callers set a to the row count first. For example, if 3 rows match and the first row's
        ' id is 17, then a and G.od both become 17.
        If a = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
            a = Me.DataGridView1.Item(0, 0).Value
            G.od = a
        End If
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' With RN = 5 the filter becomes "DrugID =5". Any other level unbinds the grid, which
        ' leaves a row count of 0 and disables the buttons.
        If e.Node.Level = 2 Then
            RN = CType(e.Node.Tag, Integer)
            BindingSource2.Filter = "DrugID =" & RN
            DataGridView1.DataSource = BindingSource2
        Else
            Me.DataGridView1.DataSource = Nothing
        End If
        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' If there is no current row, the exception is swallowed and a keeps its previous value,
        ' which is still copied to G.od and to the label.
        Try
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = a
        lblSelRec.Text = a
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        DrugType.ShowDialog()
    End Sub
    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        Dim tmsg As Object
        Dim intButton As Object
        ' The message box shows Yes and No with a critical icon, and No is the default so that
        ' pressing Enter does not delete.
        intButton = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
        tmsg = MsgBox("Delete Record, YES, continue!!", intButton, "")
        If tmsg = MsgBoxResult.Yes Then
            Dim ind As DataRow
            ' Find looks up the primary key using a, which comes from the last grid click or from
            ' asetup's first-row default. Update then sends the deletion to the database.
            ind = Me.DS.FDTDrugType.Rows.Find(a)
            ind.Delete()
            FDTDrugTypeTableAdapter.Update(Me.DS.FDTDrugType)
            MsgBox("Record Succsesfully Deleted....")
            a = DataGridView1.Rows.Count
            asetup()
        End If
    End Sub
    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' On any error from deleter, the table is reloaded and the pending deletion is discarded.
        ' The DrugID filter is then restored, which also replaces an active name search.
        Try
            deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            Me.FDTDrugTypeTableAdapter.Fill(Me.DS.FDTDrugType)
            BindingSource2.Filter = "DrugID =" & RN
        End Try
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' This replaces the DrugID filter, so the search covers drug types under every head and
        ' not only the selected one.
        Me.BindingSource2.Filter = "DrugName like '" & ClsFunctions.EscapeLike(Me.ToolStripTextBox1.Text) & "%'"
        DataGridView1.DataSource = BindingSource2
        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Only indices 0 to 2 trigger a sort, and any other index leaves the order as it is.
        If ToolStripComboBox1.SelectedIndex = 0 Then

            Me.DataGridView1.Sort(Me.DrugTypeID, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If ToolStripComboBox1.SelectedIndex = 1 Then
            Me.DataGridView1.Sort(Me.DrugName, System.ComponentModel.ListSortDirection.Ascending)

        End If

        If ToolStripComboBox1.SelectedIndex = 2 Then
            Me.DataGridView1.Sort(Me.DrugName, System.ComponentModel.ListSortDirection.Descending)

        End If
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' Unlike asetup, this handler only toggles the controls and leaves a and G.od unchanged.
        If DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If
    End Sub
    Private Sub newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 0
        ' G.od receives the selected head's DrugID, or 0 if no level-2 node has been picked yet.
        G.od = RN
        DrugType.ShowDialog()
    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        ' The id is read from the current row rather than from a, so it can differ from the row
        ' chosen by the last click or by asetup.
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        G.od = a
        DrugType.ShowDialog()

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
