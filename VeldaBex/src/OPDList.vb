''' <summary>
''' Lists OPD records in a grid bound to DS.OPDDis and mirrors the selected record into the MDI
''' parent's tree view, labels and picture. Load fills the tables, asetup takes the first row and
''' devent reads the OPD id from grid column 0, then rebuilds the tree from the history query and
''' four detail queries for that id. Toolbar boxes, a combo box and a date picker hosted at run time
''' filter or sort the grid's view. Add, edit and delete are gated by permission checks; delete
''' removes the OPDDB row and sets the linked MedicalRecord row's column 5 back to "Active". The
''' fields rind and a carry the current row index and OPD id between handlers.
''' </summary>
Public Class OPDList
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' Index of the grid's current row, refreshed by devent, deleter and the delete button before
    ''' they read cells.
    ''' </summary>
    Dim rind As Integer
    ''' <summary>
    ''' After Load this first holds the grid's row count, which asetup tests, and is then
    ''' overwritten with the OPD id from column 0, which devent and deleter use.
    ''' </summary>
    Dim a As Integer
    Dim sFunctions As New ClsFunctions

    Private Sub OPDList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NewToolStripButton.Visible = True
        ModifyToolStripButton.Visible = True
        DeleteToolStripButton.Visible = True
    End Sub

    Private Sub OPDList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MedicalRecord and OPDDB are filled here because deleter later looks rows up in them with
        ' Rows.Find; OPDDis must be filled before the row count is taken.
        MedicalRecordTableAdapter.Fill(DS.MedicalRecord)
        OPDDBTableAdapter.Fill(DS.OPDDB)
        G.FD = 0
        OPDDisTableAdapter.Fill(DS.OPDDis)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.OPDDis
        ' Setting index 0 raises SelectedIndexChanged, so the grid is sorted by OPDID ascending
        ' before asetup reads row 0.
        ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        asetup()
        DataGridView1.Focus()
        ' The picker only reaches the toolbar here; its ValueChanged drives the date filter.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
    End Sub
    ''' <summary>
    ''' Uses a as a row count: zero disables Modify, Delete and the grid; otherwise the first row's
    ''' column 0 becomes the OPD id in a and G.od, and devent builds the tree for it.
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
            a = DataGridView1(0, 0).Value
            G.od = a
            devent()
        End If
    End Sub
    Private Sub devent()
        Try
            ' With no current row the exception is swallowed and a keeps its earlier value, so the
            ' tree is built for the last id read.
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = a
        '---------------------------------------------------------------Treeview Binding Realted codes---------------------------------------
        MDIParent1.TreeView1.Nodes.Clear()

        ' Only the first history row is used: columns 1 and 2 joined with ". " give the title,
        ' column 5 the history text and column 6 the photo bytes.
        OPDHistoryTableAdapter.Fill(DS.OPDHistory, a)
        Dim Dr1 As DataRow
        Dr1 = DS.OPDHistory.Rows(0)
        MDIParent1.L1.Text = Dr1(1) & ". " & Dr1(2)
        MDIParent1.L2.Text = "OPD ID :  " & a

        ' A null photo falls back to the built-in hospital icon; otherwise the bytes are decoded
        ' as an image through a memory stream.
        If Dr1(6) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim bi() As Byte
            bi = CType(Dr1(6), Byte())
            Dim data As New IO.MemoryStream(bi)
            MDIParent1.Mpic1.Image = Image.FromStream(data)
        End If


        ' Every ImageIndex below points into this form's ImageList1, so it is assigned to the
        ' parent's tree before nodes are added.
        MDIParent1.TreeView1.ImageList = Me.ImageList1

        Dim Tn4 As New TreeNode(Dr1(1) & ". " & Dr1(2))
        MDIParent1.TreeView1.Nodes.Add(Tn4)
        Tn4.ImageIndex = 0
        Tn4.SelectedImageIndex = 0
        Tn4.ForeColor = Color.DarkGreen


        Dim Tn As New TreeNode("OPD Treat Process")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(Tn)
        Tn.ImageIndex = 1
        Tn.SelectedImageIndex = 1
        Tn.ForeColor = Color.Maroon

        ' Children of the process node are added in the order history, G, S, lab tests, Rx, and
        ' the loops below address them as Nodes(0) to Nodes(4), so that order must not change.
        Dim Tnh As New TreeNode("P.History")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Tnh)
        Tnh.ImageIndex = 3
        Tnh.SelectedImageIndex = 3
        Tnh.ForeColor = Color.Indigo

        ' The history text becomes a leaf only when column 5 is not null.
        If Dr1(5) Is DBNull.Value Then
        Else
            Dim Tnhs As New TreeNode(Dr1(5))
            MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(Tnhs)
            Tnhs.ImageIndex = 9
            Tnhs.SelectedImageIndex = 9
            Tnhs.ForeColor = Color.MidnightBlue
        End If

        Dim Tng As New TreeNode("G.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Tng)
        Tng.ImageIndex = 8
        Tng.SelectedImageIndex = 8
        Tng.ForeColor = Color.Indigo

        ' Each detail query is filled for id a; a row becomes a leaf under its section only when
        ' column 1 is not null, and its text comes from column 2.
        OpdGEviewTableAdapter.Fill(DS.OpdGEview, a)
        Dim Drg As DataRow
        For Each Drg In DS.OpdGEview
            If Drg(1) Is DBNull.Value Then
            Else
                Dim Tngt As New TreeNode(Drg(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(Tngt)
                Tngt.ImageIndex = 2
                Tngt.SelectedImageIndex = 2
                Tngt.ForeColor = Color.Black
            End If
        Next

        Dim Tns As New TreeNode("S.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Tns)
        Tns.ImageIndex = 4
        Tns.SelectedImageIndex = 4
        Tns.ForeColor = Color.Indigo

        OpdSEviewTableAdapter.Fill(DS.OpdSEview, a)
        Dim DrS As DataRow
        For Each DrS In DS.OpdSEview
            If DrS(1) Is DBNull.Value Then
            Else
                Dim Tnst As New TreeNode(DrS(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(Tnst)
                Tnst.ImageIndex = 10
                Tnst.SelectedImageIndex = 10
                Tnst.ForeColor = Color.Black
            End If
        Next

        Dim Tnl As New TreeNode("P.LabTests")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Tnl)
        Tnl.ImageIndex = 5
        Tnl.SelectedImageIndex = 5
        Tnl.ForeColor = Color.Indigo
        OpdtreatviewTableAdapter.Fill(DS.opdtreatview, a)
        Dim DrL As DataRow
        For Each DrL In DS.opdtreatview
            If DrL(1) Is DBNull.Value Then
            Else
                Dim Tnlt As New TreeNode(DrL(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(3).Nodes.Add(Tnlt)
                Tnlt.ImageIndex = 11
                Tnlt.SelectedImageIndex = 11
                Tnlt.ForeColor = Color.Black
            End If
        Next

        Dim Tnm As New TreeNode("Patient Rx")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Tnm)
        Tnm.ImageIndex = 12
        Tnm.SelectedImageIndex = 12
        Tnm.ForeColor = Color.Indigo

        OpdtreatmentviewTableAdapter.Fill(DS.opdtreatmentview, a)
        Dim DrM As DataRow
        For Each DrM In DS.opdtreatmentview
            If DrM(1) Is DBNull.Value Then
            Else
                Dim Tnmt As New TreeNode(DrM(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(4).Nodes.Add(Tnmt)
                Tnmt.ImageIndex = 6
                Tnmt.SelectedImageIndex = 6
                Tnmt.ForeColor = Color.Black
            End If
        Next

        MDIParent1.TreeView1.ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)

        '----------------------------------------------------------------------treeview Binding stop----------------------------------------

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub

    Private Sub DataGridView1_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Editentry()
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim T1Main As String
        T1Main = ToolStripTextBox1.Text
        ' Each key release replaces the whole filter with a prefix match on PName, e.g. typing Ra
        ' keeps names starting with Ra, so it does not combine with the ID or date filter.
        DS.OPDDis.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by OPDID ascending, 1 by name ascending, 2 by name descending; any other
        ' index leaves the order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(OPDID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Descending)
        End If


    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Newentry()

    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        Editentry()


    End Sub
    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress

        ' Digits and control keys pass through; Char.IsNumber also accepts non-ASCII numeric
        ' characters, which is why KeyUp still parses with TryParse.
        e.Handled = False

        'if its not a number or a control key(for backspace del etc)
        If (Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False) Then
            'we eat the keystroke,nothing is entered in the textbox
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' An empty box clears any filter, including a name or date filter set earlier.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.OPDDis.DefaultView.RowFilter = Nothing
            Exit Sub
        Else
            Dim T1Main As Int64
            ' Text that does not parse, such as a value beyond the Int64 range, leaves the
            ' previous filter in place; typing 42 gives the filter "OPDID =42".
            If Int64.TryParse(Me.ToolStripTextBox2.Text, T1Main) Then
                DS.OPDDis.DefaultView.RowFilter = "OPDID =" & T1Main
            End If
        End If

    End Sub
    Private WithEvents dtp As New DateTimePicker
    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' Keeps rows whose Edate is on or after the picked day, with the day written into the
        ' filter as its string form.
        DS.OPDDis.DefaultView.RowFilter = "Edate >= '" & dtp.Value.Date.ToString & "'"
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("OPDListview")
    End Sub
    ''' <summary>
    ''' Reads the current row's OPD id, requires Pr.D to be nonzero and a Yes answer (No is the
    ''' default button), then deletes the OPDDB row found by that key and writes the change to the
    ''' database.
    ''' </summary>
    Private Sub deleter()
        Dim U As Integer
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1(0, rind).Value
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            Dim inf As Object
            Dim B As Object
            inf = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
            B = MsgBox("Delete Record, YES, continue!!", inf, "")
            If B = vbYes Then


                Dim DRD As DataRow
                DRD = DS.OPDDB.Rows.Find(a)
                ' Column 6 is read before Delete because a deleted DataRow's current values can no
                ' longer be read; it is the MedicalRecord key whose column 5 is set back to
                ' "Active" afterwards.
                U = DRD(6)
                DRD.Delete()
                OPDDBTableAdapter.Update(DS.OPDDB)
                MsgBox("Record Succsesfully Deleted....")
                Dim Drr As DataRow
                Drr = DS.MedicalRecord.Rows.Find(U)
                Drr(5) = "Active"
                MedicalRecordTableAdapter.Update(DS.MedicalRecord)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Editentry and Newentry differ only in the permission value checked (Pr.E or Pr.A) and the
    ''' value written to G.FD (1 or 0) before NewOPDEntry opens modally.
    ''' </summary>
    Private Sub Editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
        Else
            G.FD = 1
            NewOPDEntry.ShowDialog()
        End If
    End Sub
    Private Sub Newentry()
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
        Else

            G.FD = 0
            NewOPDEntry.ShowDialog()
        End If


    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' Keeps Modify, Delete and the grid enabled exactly when the grid has at least one row.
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
            ' With no rows left, the parent's tree, picture and labels go back to their idle text
            ' so no deleted record stays displayed.
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  clinicsoft.example"
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        rind = DataGridView1.CurrentRow.Index
        ' A value in grid column 6 blocks deletion with a message; otherwise OPDDis is refilled
        ' after deleter, even when the delete was refused or cancelled.
        If DataGridView1(6, rind).Value Is DBNull.Value Then
            deleter()
            OPDDisTableAdapter.Fill(DS.OPDDis)
        Else
            MsgBox("Remove Admit Entry First of this OPDID")
        End If

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
        ' G.FD is set to 0 after Close returns.
        G.FD = 0
    End Sub
End Class
