''' <summary>
''' Shows stored certificates of four kinds in one grid, and mirrors the clicked row's patient onto
''' the parent MDI window's header and tree. Load fills the four certificate tables. Picking a
''' level-1 tree node sets RN, which binds the grid to one list. A later double-click uses RN to
''' choose which certificate dialog to open for selCerID, written to G.od and G.FD beforehand.
''' Closing the form or landing on an empty list restores the parent's default header through
''' clrtview.
''' </summary>
Public Class Dcert
    Dim G As New glob
    ''' <summary>
    ''' rind is the current grid row. selCerID is the picked row's first-column value, with 0
    ''' meaning nothing picked. RN is the Tag of the last level-1 node and chooses both the bound
    ''' list and the dialog.
    ''' </summary>
    Dim rind, selCerID, RN As Integer
    Private Sub Dcert_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clrtview()
        ' Double-click sets G.FD to 11 before showing a dialog; closing the form puts it back to
        ' 0.
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  vendor.example"
    End Sub

    Private Sub Dcert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PCTableAdapter.Fill(DS.PC)
        LCTableAdapter.Fill(DS.LC)
        DCTableAdapter.Fill(DS.DC)
        MCTableAdapter.Fill(DS.MC)
        DataGridView1.AutoGenerateColumns = False
        ' Starting at zero keeps a double-click from opening any dialog until a row has been
        ' clicked.
        selCerID = 0
        TreeView1.ExpandAll()
    End Sub
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Only level-1 nodes choose a list; root or deeper nodes unbind the grid. The Tag mapping
        ' is not in order: 1 gives BindingSource1, 2 gives BindingSource3, 3 gives BindingSource4
        ' and 4 gives BindingSource2.
        If e.Node.Level = 1 Then
            RN = e.Node.Tag
            If RN = 1 Then
                DataGridView1.DataSource = BindingSource1
                ' An empty list drops the selection and the parent header so no earlier patient
                ' stays on show.
                If DataGridView1.RowCount = 0 Then
                    selCerID = 0
                    clrtview()
                End If
            End If

            If RN = 2 Then

                DataGridView1.DataSource = BindingSource3
                If DataGridView1.RowCount = 0 Then
                    selCerID = 0
                    clrtview()
                End If
            End If
            If RN = 3 Then
                DataGridView1.DataSource = BindingSource4
                If DataGridView1.RowCount = 0 Then
                    selCerID = 0
                    clrtview()
                End If
            End If
            If RN = 4 Then
                DataGridView1.DataSource = BindingSource2
                If DataGridView1.RowCount = 0 Then
                    selCerID = 0
                    clrtview()
                End If
            End If
        Else
            DataGridView1.DataSource = Nothing

        End If
    End Sub


    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Dim P As Integer
        ' Any failure reading the cells is swallowed. P then stays 0, so the patient display below
        ' is skipped, while values assigned before the failure are kept.
        Try
            rind = DataGridView1.CurrentRow.Index
            selCerID = DataGridView1.Item(0, rind).Value
            ' Column 4 is the patient key passed to the view query, and only a positive key
            ' updates the parent window.
            P = DataGridView1.Item(4, rind).Value
        Catch ex As Exception
        End Try
        If P > 0 Then
            Popdview1TableAdapter.Fill(DS.Popdview1, P)
            ' The header comes from the first returned row. Columns 1 and 2 are joined by ". ",
            ' column 3 goes beneath, and column 4 is image bytes, falling back to the hospital
            ' icon when null.
            Dim namerow As DataRow = DS.Popdview1.Rows(0)
            MDIParent1.L1.Text = namerow(1) & ". " & namerow(2)
            MDIParent1.L2.Text = namerow(3)
            If namerow(4) Is DBNull.Value Then
                MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            Else
                Dim imgByte() As Byte = namerow(4)
                Dim imgMemoryStream As New System.IO.MemoryStream(imgByte)

                MDIParent1.Mpic1.Image = Image.FromStream(imgMemoryStream)
            End If
            MDIParent1.TreeView1.Nodes.Clear()

            MDIParent1.TreeView1.ImageList = ImageList1
            Dim tNode1 As TreeNode
            tNode1 = New TreeNode(namerow(1) & ". " & namerow(2))
            MDIParent1.TreeView1.Nodes.Add(tNode1)
            tNode1.ImageIndex = 0
            tNode1.SelectedImageIndex = 0
            tNode1.ForeColor = Color.DarkGreen
            Dim tNode2 As TreeNode
            tNode2 = New TreeNode("Patients OPD List")

            MDIParent1.TreeView1.Nodes(0).Nodes.Add(tNode2)
            tNode2.ImageIndex = 1
            tNode2.SelectedImageIndex = 1
            tNode2.ForeColor = Color.Maroon
            Dim drc As DataRow
            ' Each view row with a non-null column 5 adds one child under "Patients OPD List". For
            ' example, three rows with one null give two children.
            For Each drc In DS.Popdview1
                Dim chid As TreeNode
                If drc(5) Is DBNull.Value Then
                Else
                    chid = New TreeNode(drc(5))
                    MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(chid)
                    chid.ImageIndex = 2
                    chid.SelectedImageIndex = 2
                    chid.ForeColor = Color.DarkBlue
                End If
            Next

            MDIParent1.TreeView1.ExpandAll()
            MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
        End If
    End Sub
    ''' <summary>
    ''' Empties the parent tree and restores its default picture and captions; the close handler
    ''' repeats the same steps.
    ''' </summary>
    Private Sub clrtview()
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  vendor.example"
    End Sub
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Opens the dialog matching RN only when a certificate id is held; an RN outside 1 to 4
        ' opens nothing.
        If selCerID > 0 Then
            G.od = selCerID
            G.FD = 11
            If RN = 1 Then
                MedicalCertificate.ShowDialog()
            End If
            If RN = 2 Then

                LeaveLetter.ShowDialog()
            End If
            If RN = 3 Then
                RefLetter.ShowDialog()
            End If
            If RN = 4 Then
                Deathcertificate.ShowDialog()
            End If
        End If
    End Sub
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by CerID ascending, 1 by PName ascending and 2 by PName descending; any
        ' other index leaves the order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(CerID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
