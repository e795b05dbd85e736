''' <summary>
''' Shows the drug header records from DS.FDDrugHead in a grid and lets the user filter them by a
''' name prefix, sort them, add or edit a record through the DrugEntry dialog, and delete the
''' selected record. DT.Fill loads the table that DataGridView1 is bound to. The fields selID and
''' rind carry the current selection between event handlers. Adding, editing and deleting are each
''' gated by a Pr flag (A, E, D). Before DrugEntry opens, G.FD is set to 0 for a new record, or to 1
''' with G.od holding the record's ID for an edit.
''' </summary>
Public Class Drugs

    Dim G As New glob
    Dim Pr As New Permission
    Dim rind As Integer
    Dim selID As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Drugs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
    End Sub

    Private Sub Drugs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DT.Fill(DS.FDDrugHead)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.FDDrugHead
        ToolStripComboBox1.SelectedIndex = 0
        ' selID briefly holds the row count, so that asetup can tell an empty grid from a filled
        ' one.
        selID = DataGridView1.Rows.Count
        asetup()
    End Sub
    ''' <summary>
    ''' Expects selID to hold a row count on entry. With zero rows it disables editing, deleting and
    ''' the grid. Otherwise it replaces selID with column 0 of the first visible row, so 5 rows
    ''' becomes the first row's ID, not 5.
    ''' </summary>
    Private Sub asetup()
        If selID = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            selID = DataGridView1.Item(0, 0).Value
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            ' If there is no current row the error is swallowed, selID keeps its previous value,
            ' and the label shows that value.
            rind = DataGridView1.CurrentRow.Index
            selID = DataGridView1.Item(0, rind).Value
        Catch ex As Exception

        End Try
        lblSelRec.Text = selID

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        editentry()
    End Sub

    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If

        Dim answer, style
        style = vbYesNo + vbCritical + vbDefaultButton2
        answer = MsgBox("Delete Record, YES, continue!!", style, "")
        If answer = vbYes Then
            Dim RowToDelete As System.Data.DataRow
            ' Find searches by primary key, so column 0 must hold the key of FDDrugHead.
            RowToDelete = DS.FDDrugHead.Rows.Find(selID)
            RowToDelete.Delete()
            ' Writes the deletion to the database. If it fails, the exception reaches
            ' DeleteToolStripButton_Click, which reloads the table.
            DT.Update(DS.FDDrugHead)
            MsgBox("Record Succsesfully Deleted....")

            ' Resets the selection to the first remaining row, or disables the controls if the
            ' table is now empty.
            selID = DataGridView1.Rows.Count
            asetup()
        End If
    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim filterText As New System.Text.StringBuilder
        ' Brackets, asterisks and percent signs are wrapped in [] so the LIKE filter matches them
        ' literally, and a quote is doubled. For example, 50% becomes DrugName like '50[%]%'.
        For Each ch As Char In ToolStripTextBox1.Text
            If ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                filterText.Append("[").Append(ch).Append("]")
            ElseIf ch = "'"c Then
                filterText.Append("''")
            Else
                filterText.Append(ch)
            End If
        Next
        DS.FDDrugHead.DefaultView.RowFilter = "DrugName like '" & filterText.ToString() & "%'"
        selID = DataGridView1.Rows.Count
        asetup()

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID ascending, 1 by name ascending, and 2 by name descending. Drugs_Load
        ' selects index 0.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            Me.DataGridView1.Sort(Me.DrugID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            Me.DataGridView1.Sort(Me.DrugName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            Me.DataGridView1.Sort(Me.DrugName, System.ComponentModel.ListSortDirection.Descending)
        End If

    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            deleter()

        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' Refills the table so the grid matches the database again after the failed delete.
            DT.Fill(DS.FDDrugHead)
        End Try
    End Sub
    Private Sub newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If

        G.FD = 0
        DrugEntry.ShowDialog()
    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If


        ' Reads the selection again from the current row instead of trusting selID, which may be
        ' stale after a filter or sort.
        rind = DataGridView1.CurrentRow.Index
        selID = DataGridView1.Item(0, rind).Value
        G.od = selID
        G.FD = 1
        DrugEntry.ShowDialog()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
