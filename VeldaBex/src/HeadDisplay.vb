''' <summary>
''' Lists the rows of the FHdesign table in a grid and lets the user narrow them by picking a
''' level-1 tree node (a TypeID filter) or by typing a name prefix, then sort them with the combo
''' box. The field a is reused: callers first set it to the grid's row count, then asetup overwrites
''' it with the first row's key. Each new, edit or delete action is gated by a field of Pr. New and
''' edit write G.FD and G.od before HeadingGroup opens modally.
''' </summary>
Public Class HeadDisplay
    Dim G As New glob
    Dim Pr As New Permission

    ''' <summary>
    ''' Holds the index of the grid's current row, read again on each click or edit.
    ''' </summary>
    Dim rind As Integer
    ''' <summary>
    ''' Must equal DataGridView1.Rows.Count when asetup is called. After that it holds a
    ''' first-column key, for example 5 rows becomes key 12.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Keeps the TypeID of the last level-1 node picked; it stays 0 until one is chosen and is
    ''' passed on by newentry.
    ''' </summary>
    Dim RN As Integer
    Private Sub HeadDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        ' Loads every row; with AutoGenerateColumns off, only the columns defined in the designer
        ' are shown.
        Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
        DataGridView1.AutoGenerateColumns = False
        TreeView1.ExpandAll()
        ' Changing the index raises SelectedIndexChanged, so the grid starts sorted by FHHeadID
        ' ascending.
        ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        asetup()
    End Sub
    ''' <summary>
    ''' With rows present, it copies the first row's column-0 key into a and G.od, so a record
    ''' counts as selected before any click. With none, the grid and the edit and delete buttons are
    ''' disabled.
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

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' If there is no current row, the exception is ignored and a keeps its earlier key, which
        ' is then shown and stored again.
        Try
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
        Catch ex As Exception

        End Try
        G.od = a
        lblSelRec.Text = a
    End Sub

    'LEVEL TO LEVEL EVENTS

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Only level-1 nodes filter, and their Tag must convert to an integer; Tag 3 gives "TypeID
        ' =3". Any other level clears the filter to show all rows.
        If e.Node.Level = 1 Then
            RN = e.Node.Tag
            BindingSource1.Filter = "TypeID =" & RN
            DataGridView1.DataSource = BindingSource1
        Else
            Me.BindingSource1.Filter = Nothing
        End If
        ' Recounts after the filter changes so asetup reselects the first visible row.
        a = DataGridView1.Rows.Count
        asetup()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        editentry()
    End Sub
    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            Dim ans
            ' The style flags add up to a critical icon, Yes/No buttons and No as the default, so
            ' pressing Enter cancels.
            ans = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
            ans = MsgBox("Delete Record, YES, continue!!", ans, "")
            If ans = MsgBoxResult.Yes Then
                Dim dr As DataRow
                ' Find looks up the primary key of the row shown as current in the grid.
                a = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
                ' If the key is not found, dr is Nothing and Delete throws. That exception reaches
                ' DeleteToolStripButton_Click, as does any failure from Update.
                dr = Me.DS.FHdesign.Rows.Find(a)
                dr.Delete()
                Call Me.FHdesignTableAdapter.Update(Me.DS.FHdesign)
                MsgBox("Record Succsesfully Deleted....")

            End If
            ' After the dialog, the first remaining row is reselected whether or not a row was
            ' deleted.
            a = DataGridView1.Rows.Count
            asetup()
        End If
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' Replaces any tree filter with a prefix match; typing O'B gives HName like 'O''B%'.
        BindingSource1.Filter = "HName like '" & EscapeLikeValue(ToolStripTextBox1.Text) & "%'"
        DataGridView1.DataSource = BindingSource1
    End Sub

    ''' <summary>
    ''' Brackets the wildcard and bracket characters so they match literally, and doubles quotes for
    ''' the string literal; "50%" becomes "50[%]".
    ''' </summary>
    Private Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In value
            If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                sb.Append("[").Append(ch).Append("]")
            ElseIf ch = "'"c Then
                sb.Append("''")
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Only indexes 0 to 2 sort; any other index leaves the order as it is.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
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

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' The table is reloaded after a failed update, and the filter in use is applied again.
            Dim f As String = BindingSource1.Filter
            Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
            BindingSource1.Filter = f
        End Try
    End Sub
    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' Toggles the controls from the live row count without touching a or G.od.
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
    Private Sub newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            ' A new entry sets G.FD to 0 and G.od to RN, while editentry sets G.FD to 1 and G.od
            ' to the current row's key. The grid is not refilled after the dialog closes.
            G.FD = 0
            G.od = RN
            HeadingGroup.ShowDialog()
        End If
    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            G.FD = 1
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
            G.od = a
            HeadingGroup.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

End Class
