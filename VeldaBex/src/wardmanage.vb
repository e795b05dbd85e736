' Lists records from the Ward table in a grid, filters them by a Type prefix and sorts them,
' deletes rows, and opens wardcreat to add or edit a record. Before wardcreat is shown, G.FD is
' set to 0 for a new record or 1 for an edit. For edits, G.od is set to the selected row's
' first-column value. The field a holds a row count at some steps and the selected record's value
' at others, so asetup needs a to hold the count when it is called. Button and grid enabling
' follows the row count after loading, deleting, filtering and row changes.
Option Explicit On
Imports System.Data.OleDb

Public Class wardmanage

    Dim G As New glob
    ''' <summary>
    ''' rind is the current grid row index; a is reused as described in the overview, so its meaning
    ''' depends on the last step that set it.
    ''' </summary>
    Dim rind, a As Integer

    Private Sub wardmanage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WardTableAdapter.Fill(Me.DS.Ward)
        G.FD = 0
        ' Columns come from the designer rather than the data source, so column 0 is whatever
        ' column the designer placed first.
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.BindingSource1
        ' a is the row count here, which asetup checks against zero.
        a = Me.DataGridView1.Rows.Count
        Call asetup()

    End Sub

    ''' <summary>
    ''' With no rows, it disables editing and the grid. Otherwise it replaces the count in a with
    ''' the first row's column-0 value, so G.od has a default selection before any click.
    ''' </summary>
    Private Sub asetup()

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

  
    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click

        ' If there is no current row, the exception is swallowed and a keeps its earlier value,
        ' which is then shown and stored.
        Try
            rind = Me.DataGridView1.CurrentRow.Index
            a = Me.DataGridView1.Item(0, rind).Value
        Catch ex As Exception

        End Try

        G.od = a
        Me.lblSelRec.Text = a

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        G.FD = 1
        wardcreat.ShowDialog()

    End Sub

    Private Sub deleter()

        Dim actin, messg As Object, rd As DataRow

        ' Critical icon with No as the default button, so pressing Enter cancels.
        actin = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        messg = MsgBox("Delete Record, YES, continue!!", actin, "")

        If messg = MsgBoxResult.Yes Then

            a = Me.DataGridView1.Item(0, Me.DataGridView1.CurrentRow.Index).Value
            ' Rows.Find looks the value up by the table's primary key, so column 0 must hold that
            ' key.
            rd = Me.DS.Ward.Rows.Find(a)
            rd.Delete()
            ' The adapter sends the deletion to the database; any failure propagates to
            ' DeleteToolStripButton_Click.
            Me.WardTableAdapter.Update(Me.DS.Ward)
            MsgBox("Record Succsesfully Deleted....")

        End If

        ' This recount runs even when the user answers No, resetting a and G.od to the first row.
        a = Me.DataGridView1.Rows.Count
        Call asetup()

    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp

        ' The typed text is passed through ClsFunctions.EscapeLike and followed by %, giving a
        ' prefix match on Type; clearing the box gives "Type like '%'".
        Me.BindingSource1.Filter = "Type like '" & ClsFunctions.EscapeLike(Me.ToolStripTextBox1.Text) & "%'"
        DataGridView1.DataSource = Me.BindingSource1

    End Sub

    ''' <summary>
    ''' Index 0 sorts by WardID ascending, 1 by Type ascending and 2 by Type descending; any other
    ''' index leaves the order unchanged.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged

        If Me.ToolStripComboBox1.SelectedIndex = 0 Then
            Me.DataGridView1.Sort(WardID, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If Me.ToolStripComboBox1.SelectedIndex = 1 Then
            Me.DataGridView1.Sort(Type, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If Me.ToolStripComboBox1.SelectedIndex = 2 Then
            Me.DataGridView1.Sort(Type, System.ComponentModel.ListSortDirection.Descending)
        End If


    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

        G.FD = 0
        wardcreat.ShowDialog()

    End Sub

    ''' <summary>
    ''' Unlike a click, this always reads the current row, so G.od matches the highlighted row even
    ''' if the grid was never clicked.
    ''' </summary>
    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click

        G.FD = 1
        rind = Me.DataGridView1.CurrentRow.Index
        a = Me.DataGridView1.Item(0, rind).Value
        G.od = a
        wardcreat.ShowDialog()

    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click

        Try
            Call deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' Reloads the Ward table from the database after any failure during the delete.
            Me.WardTableAdapter.Fill(Me.DS.Ward)
        End Try

    End Sub

    ''' <summary>
    ''' A filter that matches nothing removes every row and disables the grid; typing again re-adds
    ''' rows and re-enables it.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged

        If Me.DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' It applies the same enabling rule as RowsAdded, but it does not update a or G.od.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved

        If Me.DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Me.Close()

    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click

        Support.ShowDialog()

    End Sub

End Class
