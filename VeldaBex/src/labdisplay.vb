''' <summary>
''' Lists FHdesign records in a grid and lets the user add, edit or delete them, each gated by a
''' Permission flag (A, E, D). The selected row's first-column value goes to recordId and G.od. G.FD
''' is set to 0 for a new entry or 1 for an edit before the same LABTestHeading dialog opens
''' modally. Whenever rows are added, removed or the current cell moves, Modify, Delete and the grid
''' are enabled only while rows exist.
''' </summary>
Public Class labdisplay

    Dim G As New glob
    Dim Pr As New Permission
    Dim rind As Integer
    ''' <summary>
    ''' Holds the grid's row count until asetup runs, then the selected record's id; asetup relies
    ''' on the count meaning to detect an empty grid.
    ''' </summary>
    Dim recordId As Integer
    Private Sub labdisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = BindingSource1
        recordId = DataGridView1.Rows.Count
        asetup()
    End Sub
    Private Sub asetup()
        If recordId = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            ' The first row becomes the default selection, so Modify works before any click.
            recordId = DataGridView1.Item(0, 0).Value
            G.od = recordId
        End If
    End Sub
    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            ' With no current row the exception is swallowed, and the previous recordId is still
            ' copied to G.od and shown.
            rind = DataGridView1.CurrentRow.Index
            recordId = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = recordId
        lblSelRec.Text = recordId

    End Sub


    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        editentry()
    End Sub
    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            Dim answer As Object
            ' DefaultButton2 makes No the default, so pressing Enter does not delete.
            answer = MsgBox("Delete Record, YES, continue!!", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "")
            If answer = MsgBoxResult.Yes Then


                rind = DataGridView1.CurrentRow.Index
                recordId = DataGridView1.Item(0, rind).Value
                ' Rows.Find searches by the table's primary key, so the first grid column must
                ' hold that key; Update then sends the deletion to the database.
                Dim row As DataRow = DS.FHdesign.Rows.Find(recordId)
                row.Delete()
                FHdesignTableAdapter.Update(DS.FHdesign)
                MsgBox("Record Succsesfully Deleted....")
            End If
            ' Runs even when the user answered No, resetting the selection to the first row.
            recordId = DataGridView1.Rows.Count
            asetup()
        End If
    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' Each key release rebuilds the filter to TypeID 2 rows whose HName starts with the typed
        ' text, passed through ClsFunctions.EscapeLike first.
        BindingSource1.Filter = "TypeID=2 AND HName like '" + ClsFunctions.EscapeLike(ToolStripTextBox1.Text) + "%'"
        DataGridView1.DataSource = BindingSource1
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by FHHeadID, 1 by HName ascending, 2 by HName descending; other indexes
        ' leave the order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(FHHeadID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(HName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(HName, System.ComponentModel.ListSortDirection.Descending)
        End If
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
            FHdesignTableAdapter.Fill(DS.FHdesign)

        End Try
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' Same enabling rule as asetup, but recordId and G.od are left alone.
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

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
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
    Private Sub newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            ' This 0, against 1 in editentry, is the only difference between the two paths into
            ' LABTestHeading.
            G.FD = 0
            LABTestHeading.ShowDialog()
        End If
    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            rind = DataGridView1.CurrentRow.Index
            recordId = DataGridView1.Item(0, rind).Value
            G.od = recordId
            G.FD = 1
            LABTestHeading.ShowDialog()
        End If
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
