''' <summary>
''' Shows the beds of each ward and opens the bed entry dialog to add, change or remove them. On
''' load, the Bed and Ward tables are filled and one tree node per ward is added, tagged with its
''' WardID. Choosing a ward node filters BindingSource2 to that ward and binds the grid. The field a
''' first holds a row count and is then overwritten by asetup or a click with a cell value, which
''' goes to G.od before Wbedentry opens. G.FD is set to 0 for a new bed and 1 for a change, and RN
''' keeps the last chosen ward for new entries and searches.
''' </summary>
Public Class wbedlist

    Dim G As New glob
    Dim rind As Integer
    Dim a As Integer
    Dim RN As Integer

    Private Sub LABTitleDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BedTableAdapter.Fill(DS.Bed)
        G.FD = 0
        Me.BedTableAdapter.Fill(Me.DS.Bed)
        Me.WardTableAdapter.Fill(Me.DS.Ward)
        Dim dr As DataRow
        For Each dr In DS.Ward.Rows
            TreeView1.ImageList = ImageList1

            ' The node text comes from the Ward row's second column.
            Dim t As New TreeNode(dr(1))

            t.Tag = dr.Item("WardID")
            ' The tree must already hold Nodes(0).Nodes(0), so ward nodes sit at level 2.
            TreeView1.Nodes(0).Nodes(0).Nodes.Add(t)

            t.ImageIndex = 2
            t.SelectedImageIndex = 2
        Next

        TreeView1.ExpandAll()
        ' Selecting the root raises AfterSelect at level 0, which clears the grid's data source,
        ' so a is 0 and the buttons start disabled.
        TreeView1.SelectedNode = TreeView1.Nodes(0)
        DataGridView1.AutoGenerateColumns = False
        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    ''' <summary>
    ''' On entry a must hold the row count. For a count of 3, a becomes the first cell of row 0 and
    ''' that value is copied to G.od.
    ''' </summary>
    Private Sub asetup()
        If a = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            a = DataGridView1.Item(0, 0).Value
            G.od = a
        End If
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        ' Only ward nodes are at level 2. Levels 0 and 1 empty the grid.
        If e.Node.Level = 2 Then
            RN = e.Node.Tag
            ' With RN = 4 the filter reads "WardID =4".
            BindingSource2.Filter = "WardID =" & RN
            DataGridView1.DataSource = BindingSource2
        Else
            DataGridView1.DataSource = Nothing
        End If

        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' If there is no current row, the exception is swallowed and a keeps its previous value,
        ' which still goes to G.od and the label.
        Try
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
        Catch ex As Exception

        End Try

        G.od = a
        lblSelRec.Text = a

    End Sub
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        G.FD = 1
        Wbedentry.ShowDialog()
    End Sub
    Private Sub deleter()
        Dim Msg1, Style1, Response
        If Me.DataGridView1.RowCount = 0 Then
            Exit Sub
        End If

        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        ' Only a row whose fourth column reads "Vacant" may be deleted.
        If DataGridView1.Item(3, rind).Value = "Vacant" Then
            ' Define message.
            Msg1 = "Delete Record, YES, continue!!"   ' Define message.
            ' Define buttons.
            Style1 = vbYesNo + vbCritical + vbDefaultButton2
            ' Display message.
            Response = MsgBox(Msg1, Style1, "")
            If Response = vbYes Then    ' User chose Yes.
                ' Rows.Find searches DS.Bed by its primary key, so the grid's first column must
                ' carry that key.
                Dim dr As DataRow = DS.Bed.Rows.Find(a)
                dr.Delete()
                ' Update writes the deletion to the database. Removing the row also raises
                ' RowsRemoved.
                BedTableAdapter.Update(DS.Bed)
                MsgBox("Record Succsesfully Deleted....")
            End If
            ' Recounting resets a, so asetup points G.od at the new first row.
            a = DataGridView1.Rows.Count
            asetup()
        Else
            MsgBox("You Can't Delete Bed, Bed in USE !!!")
        End If
    End Sub
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        G.FD = 0
        ' A new bed receives the ward tag rather than a bed value. RN is 0 until a ward is chosen.
        G.od = RN
        Wbedentry.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        G.FD = 1
        ' CurrentRow is expected here because the button is disabled when the grid is empty.
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        G.od = a
        Wbedentry.ShowDialog()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        deleter()
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' Quotes are doubled, so typing O'N gives "BedName like 'O''N%'", a prefix match within
        ' the last chosen ward; [, ], * and % are bracketed so they match themselves.
        BindingSource2.Filter = "WardID= '" & RN & "' AND " & "BedName like " & "'" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
        ' Rebinding also restores the grid after a level 0 or 1 node has cleared it.
        DataGridView1.DataSource = BindingSource2
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by the BedID column, and indexes 1 and 2 sort by BedName ascending and
        ' descending.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(BedID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(BedName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(BedName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the buttons in step whenever filtering or searching changes the list.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' Unlike asetup, this changes neither a nor G.od.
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
        ' Narrowing the filter or deleting the last row disables editing here.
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

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing needs no save because deletions are already written.
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Support opens modally, so this list waits until it closes.
        Support.ShowDialog()
    End Sub
End Class
