''' <summary>
''' Lists employees from the EmployeeDB table in a grid and shows the selected employee's name,
''' photo and details in the MDI parent's labels, picture box and tree view. Grid clicks and key
''' presses call devent, which takes the employee ID from the current row, loads that employee's
''' Empview row and rebuilds the parent's display. The toolbar filters by name prefix or exact ID,
''' sorts, prints, and opens the EMP dialog for a new or edited record after setting G.FD, and for
''' edits G.od. Deleting removes the row through the table adapter and then either refreshes the
''' display or resets the parent. The row-count handlers keep Modify, Delete and the grid disabled
''' whenever no rows are visible.
''' </summary>
Public Class Employeelist
    Private G As New glob
    Private Pr As New Permission
    ''' <summary>
    ''' rind is the grid index of the current row; selEmp briefly holds the row count at load and
    ''' otherwise holds the employee ID from grid column 0.
    ''' </summary>
    Dim rind, selEmp As Integer
    Dim sFunctions As New ClsFunctions

    Private Sub Employeelist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Clears this form's employee from the shared parent display so it does not stay visible
        ' after the list closes.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.softvendor.example"

    End Sub

    Private Sub Patientslist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        ' The table is filled before binding, and AutoGenerateColumns is off so only the
        ' designer's columns appear.
        Me.EmployeeDBTableAdapter.Fill(Me.DS.EmployeeDB)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = DS.EmployeeDB
        ' Setting index 0 raises SelectedIndexChanged, so the grid starts sorted by EmployeeID
        ' ascending.
        ToolStripComboBox1.SelectedIndex = 0
        ' asetup only tests selEmp against zero here; devent then replaces the count with an ID.
        selEmp = DataGridView1.Rows.Count
        asetup()
        DataGridView1.Focus()

    End Sub
    Private Sub asetup()

        ' With no rows the editing buttons and grid are disabled and no details are loaded;
        ' otherwise the current row's details are shown at once.
        If selEmp = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True

            devent()
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()

    End Sub
    Private Sub devent()
        Try
            ' With no current row the exception is swallowed and the details are left as they are.
            rind = DataGridView1.CurrentRow.Index
            ' Column 0 holds the employee ID, which is the key passed to the Empview fill and used
            ' again by Rows.Find when deleting.
            selEmp = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
            Exit Sub

        End Try
        G.od = selEmp
        lblSelRec.Text = selEmp


        Me.EmpviewTableAdapter.Fill(Me.DS.Empview, selEmp)
        Dim dr As DataRow
        ' Only the first Empview row is used, since the fill is filtered by a single employee ID.
        dr = DS.Empview.Rows(0)
        ' Column 1 and column 2 are joined with ". ", so the values "Dr" and "Smith" give "Dr.
        ' Smith".
        MDIParent1.L1.Text = dr(1) & ". " & dr(2)
        MDIParent1.L2.Text = dr(5)
        ' A null in column 9 means no photo, so the default icon is shown; otherwise the bytes are
        ' decoded into an image.
        If dr(9) Is System.DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim ImageAsBytes() As Byte
            ImageAsBytes = DirectCast(dr(9), Byte())
            ' The stream is left open because Image.FromStream needs it for the image's lifetime.
            Dim ms As New IO.MemoryStream(ImageAsBytes)
            MDIParent1.Mpic1.Image = Image.FromStream(ms)
        End If
        ' The tree is cleared first so that repeated clicks do not pile up nodes from earlier
        ' selections.
        MDIParent1.TreeView1.Nodes.Clear()

        MDIParent1.TreeView1.ImageList = ImageList1
        Dim TreeFolder As New TreeNode(dr(1) & ". " & dr(2))
        MDIParent1.TreeView1.Nodes.Add(TreeFolder)

        TreeFolder.ImageIndex = 0
        TreeFolder.SelectedImageIndex = 0
        TreeFolder.ForeColor = Color.DarkGreen

        ' The tree has three levels: the name at the root, one "Employee Details" node, and four
        ' leaves filled from columns 3, 4, 6 and 7.
        Dim TreeFolder1 As New TreeNode("Employee Details")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(TreeFolder1)

        TreeFolder1.ImageIndex = 1
        TreeFolder1.SelectedImageIndex = 1
        TreeFolder1.ForeColor = Color.Maroon

        Dim TreeFolder11 As New TreeNode(dr(3))
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(TreeFolder11)
        TreeFolder11.ImageIndex = 2
        TreeFolder11.SelectedImageIndex = 2
        TreeFolder11.ForeColor = Color.Blue

        Dim TreeFolder12 As New TreeNode(dr(4))
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(TreeFolder12)
        TreeFolder12.ImageIndex = 2
        TreeFolder12.SelectedImageIndex = 2
        TreeFolder12.ForeColor = Color.Blue

        Dim TreeFolder13 As New TreeNode(dr(6))
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(TreeFolder13)
        TreeFolder13.ImageIndex = 2
        TreeFolder13.SelectedImageIndex = 2
        TreeFolder13.ForeColor = Color.Blue

        Dim TreeFolder14 As New TreeNode(dr(7))
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(TreeFolder14)
        TreeFolder14.ImageIndex = 2
        TreeFolder14.SelectedImageIndex = 2
        TreeFolder14.ForeColor = Color.Blue

        MDIParent1.TreeView1.ExpandAll()
        ' Selecting the root node keeps the highlight on the employee's name after ExpandAll.
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        editentry()
    End Sub
    Private Sub deleter()
        ' When Pr.D is zero the delete is refused before any prompt.
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            Dim dxultD
            ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
            Dim ansD As MsgBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical
            dxultD = MsgBox("Delete Record, YES, continue!!", ansD, "")
            If dxultD = MsgBoxResult.Yes Then

                selEmp = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
                Dim r As DataRow = DS.EmployeeDB.Rows.Find(selEmp)
                ' Delete only marks the row; Update then sends the removal to the database.
                r.Delete()
                EmployeeDBTableAdapter.Update(Me.DS.EmployeeDB)
                MsgBox("Record Succsesfully Deleted....")

            End If

            ' The emptiness check runs even when the user answers No; with rows left, devent shows
            ' whichever row is now current.
            If DataGridView1.Rows.Count = 0 Then
                G.FD = 0
                MDIParent1.TreeView1.Nodes.Clear()
                MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
                MDIParent1.L1.Text = "OPD Managment System"
                MDIParent1.L2.Text = "  Softvendor.example"
            Else
                devent()
            End If
        End If

    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim ssrch As String
        ssrch = ToolStripTextBox1.Text
        ' The typed text, passed through ClsFunctions.EscapeLike, is matched as a prefix, so
        ' typing "Jo" filters with EName like 'Jo%'.
        DS.EmployeeDB.DefaultView.RowFilter = "EName like '" & _
                           ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID ascending, index 1 by name ascending and index 2 by name descending.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(EmployeeID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(EName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(EName, System.ComponentModel.ListSortDirection.Descending)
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
            ' Any exception from deleter ends here, and the table is refilled from the database.
            MsgBox("Record Is Used in another process ... !")
            EmployeeDBTableAdapter.Fill(DS.EmployeeDB)
        End Try
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace are accepted, so the ID box receives
        ' numbers only from the keyboard.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' The ID filter and the name filter share one RowFilter, so an empty box removes the name
        ' filter as well.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.EmployeeDB.DefaultView.RowFilter = Nothing
        Else
            Dim Snumber As Long
            ' Text that does not parse as a Long, such as a value too long to fit, leaves the
            ' current filter unchanged.
            If Not Long.TryParse(ToolStripTextBox2.Text, Snumber) Then Exit Sub
            ' Typing "42" gives the exact-match filter "EmployeeID =42".
            DS.EmployeeDB.DefaultView.RowFilter = "EmployeeID =" & Snumber
        End If

    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("EMPreport")
    End Sub

    ''' <summary>
    ''' Filtering or refilling adds and removes rows, so the buttons follow the visible row count
    ''' here. A filter that matches nothing disables the grid.
    ''' </summary>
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
        ' Mirrors the RowsAdded rule, so removing the last visible row through deletion or
        ' filtering disables the buttons and grid.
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
            ' A new entry opens EMP with G.FD at 0, while editentry sets G.FD to 1 and G.od to the
            ' selected ID before opening the same dialog.
            G.FD = 0
            EMP.ShowDialog()
        End If

    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            G.FD = 1
            rind = DataGridView1.CurrentRow.Index
            ' The ID is read again from the current row instead of reusing selEmp, which may still
            ' hold the load-time row count.
            selEmp = DataGridView1.Item(0, rind).Value
            G.od = selEmp
            EMP.ShowDialog()
        End If

    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

End Class
