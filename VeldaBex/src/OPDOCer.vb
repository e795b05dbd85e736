''' <summary>
''' Shows the rows of DS.OPDDis in a grid and lets the user sort them, filter them by a PName prefix
''' or an exact OPDID, and open dialogs for the selected row. For the selected row it fills four
''' views, keyed by that row's first-column value, and uses them to rebuild the header labels,
''' picture and tree on MDIParent1. Load fills and sorts the grid, then asetup either disables the
''' grid and buttons or picks the top row and calls devent. Grid clicks and key releases call devent
''' again. The field a carries the key from devent into the table adapter fills, and the key is also
''' written to G.od. Closing the form clears the tree and puts the default picture and fixed label
''' text back.
''' </summary>
Public Class OPDOCer
    Dim G As New glob
    ''' <summary>
    ''' Undoes what devent writes onto MDIParent1 so the shared tree, picture and labels do not keep
    ''' this form's last patient; G.FD is reset to 0, which matches none of the values the
    ''' double-click handler acts on.
    ''' </summary>
    Private Sub OPDOCer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.clinicsoftware.example"
    End Sub
    ''' <summary>
    ''' a first holds the grid's row count at load, and then the first-column value of the chosen
    ''' row, which every Fill in devent takes as its parameter.
    ''' </summary>
    Dim rind, a As Integer
    Dim lpn, ldi As String
    Private Sub OPDOCer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.OPDDisTableAdapter.Fill(Me.DS.OPDDis)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.OPDDis
        ' Setting index 0 raises SelectedIndexChanged, which sorts by OPDID ascending; the
        ' descending sort on the next line then overrides it, so the highest OPDID starts on top.
        ToolStripComboBox1.SelectedIndex = 0
        DataGridView1.Sort(OPDID, System.ComponentModel.ListSortDirection.Descending)
        a = DataGridView1.Rows.Count
        asetup()
    End Sub
    ''' <summary>
    ''' Relies on a still holding the row count from Load. With no rows, the four dialog buttons and
    ''' the grid stay disabled. Otherwise a is overwritten with row 0's first cell before devent
    ''' runs.
    ''' </summary>
    Private Sub asetup()
        If a = 0 Then
            Button1.Enabled = False
            Button8.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button1.Enabled = True
            Button8.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            DataGridView1.Enabled = True
            a = DataGridView1(0, 0).Value
            G.od = a
            devent()
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MedicalCertificate.ShowDialog()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        LeaveLetter.ShowDialog()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        RefLetter.ShowDialog()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Deathcertificate.ShowDialog()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' A Form must have TopLevel set to False before it can be added to a Controls collection;
        ' this hosts it inside the MDI parent's right panel.
        Dcert.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Dcert)
        Dcert.Show()
    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' The filter goes on DefaultView, the view the bound grid shows, so typing narrows the
        ' grid live. For example, text "Jo" (after ClsFunctions.EscapeLike) gives the filter PName
        ' like 'Jo%', which keeps names starting with Jo.
        DS.OPDDis.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by OPDID ascending and indexes 1 and 2 sort by patient name ascending and
        ' descending; any other index leaves the order unchanged.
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
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub
    ''' <summary>
    ''' devent reads the current row and stops on any failure. It then clears the tree and rebuilds
    ''' it from the history row and the three view fills.
    ''' </summary>
    Private Sub devent()
        Try
            ' CurrentRow can be Nothing. Any failure here leaves the tree, labels and G.od as they
            ' were and nothing is rebuilt.
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1(0, rind).Value
            G.od = a
            lpn = Convert.ToString(DataGridView1(1, rind).Value)
            ldi = Convert.ToString(DataGridView1(2, rind).Value)
        Catch ex As Exception
            Exit Sub
        End Try
        MDIParent1.TreeView1.Nodes.Clear()
        Me.OPDHistoryTableAdapter.Fill(Me.DS.OPDHistory, a)
        Dim dr As DataRow = DS.OPDHistory.Rows(0)
        ' The label text joins columns 1 and 2 of the first history row with ". " between them.
        ' Column 5 goes into L2, or the current time is shown when it is null.
        MDIParent1.L1.Text = dr(1) & ". " & dr(2)
        If dr(5) Is DBNull.Value Then
            MDIParent1.L2.Text = Now
        Else
            MDIParent1.L2.Text = dr(5)
        End If
        If dr(6) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim data = CType(dr(6), Byte())
            ' The MemoryStream is left open because an Image made by Image.FromStream needs its
            ' stream for the image's lifetime. The old image is disposed only after the new one is
            ' assigned.
            Dim ms = New System.IO.MemoryStream(data)
            Dim oldImage = MDIParent1.Mpic1.Image
            MDIParent1.Mpic1.Image = Image.FromStream(ms)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
        ' The image indices below point into ImageList1. The five section nodes are added in a
        ' fixed order under the single child of the root: P.History, G.Examination, S.Examination,
        ' P.LabTests and Patient Rx, at indexes 0 to 4. The Nodes(0).Nodes(0).Nodes(n) lookups
        ' depend on that order, so moving or adding a section shifts every later index.
        MDIParent1.TreeView1.ImageList = ImageList1
        Dim rootNode As New TreeNode(dr(1) & ". " & dr(2))
        MDIParent1.TreeView1.Nodes.Add(rootNode)
        rootNode.ImageIndex = 0
        rootNode.SelectedImageIndex = 0
        rootNode.ForeColor = Color.DarkGreen
        Dim Node1 As New TreeNode("OPD Treat Process")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(Node1)
        Node1.ImageIndex = 1
        Node1.SelectedImageIndex = 1
        Node1.ForeColor = Color.Maroon
        Dim Node2 As New TreeNode("P.History")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Node2)
        Node2.ImageIndex = 3
        Node2.SelectedImageIndex = 3
        Node2.ForeColor = Color.Indigo
        If dr(5) Is DBNull.Value Then
        Else
            Dim Node4 As New TreeNode(dr(5))
            MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(Node4)
            Node4.ImageIndex = 9
            Node4.SelectedImageIndex = 9
            Node4.ForeColor = Color.MidnightBlue
        End If
        Dim Node3 As New TreeNode("G.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Node3)
        Node3.ImageIndex = 8
        Node3.SelectedImageIndex = 8
        Node3.ForeColor = Color.Indigo
        OpdGEviewTableAdapter.Fill(DS.OpdGEview, a)
        ' In each view loop, rows whose column 1 is null are skipped, and column 2 of every other
        ' row becomes a leaf under that section.
        For Each dr5 As DataRow In DS.OpdGEview
            If dr5(1) Is DBNull.Value Then
            Else
                Dim GNode As New TreeNode(dr5(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(GNode)
                GNode.ImageIndex = 2
                GNode.SelectedImageIndex = 2
                GNode.ForeColor = Color.Black
            End If
        Next
        Dim Node8 As New TreeNode("S.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Node8)
        Node8.ImageIndex = 4
        Node8.SelectedImageIndex = 4
        Node8.ForeColor = Color.Indigo
        OpdSEviewTableAdapter.Fill(DS.OpdSEview, a)
        For Each dr3 As DataRow In DS.OpdSEview
            If dr3(1) Is DBNull.Value Then
            Else
                Dim snode As New TreeNode(dr3(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(snode)
                snode.ImageIndex = 10
                snode.SelectedImageIndex = 10
                snode.ForeColor = Color.Black
            End If
        Next
        Dim Node5 As New TreeNode("P.LabTests")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Node5)
        Node5.ImageIndex = 5
        Node5.SelectedImageIndex = 5
        Node5.ForeColor = Color.Indigo
        OpdtreatviewTableAdapter.Fill(DS.opdtreatview, a)
        For Each dr1 As DataRow In DS.opdtreatview
            If dr1(1) Is DBNull.Value Then
            Else
                Dim lnode As New TreeNode(dr1(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(3).Nodes.Add(lnode)
                lnode.ImageIndex = 11
                lnode.SelectedImageIndex = 11
                lnode.ForeColor = Color.Black
            End If
        Next
        Dim Node6 As New TreeNode("Patient Rx")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Node6)
        Node6.ImageIndex = 12
        Node6.SelectedImageIndex = 12
        Node6.ForeColor = Color.Indigo
        OpdtreatmentviewTableAdapter.Fill(DS.opdtreatmentview, a)
        For Each dr2 As DataRow In DS.opdtreatmentview
            If dr2(1) Is DBNull.Value Then
            Else
                Dim node As New TreeNode(dr2(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(4).Nodes.Add(node)
                node.ImageIndex = 6
                node.SelectedImageIndex = 6
                node.ForeColor = Color.Black
            End If
        Next
        MDIParent1.TreeView1.ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
    End Sub
    Private Sub DataGridView1_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' G.FD picks which dialog a double-click opens: 201 to 204 map to the same four dialogs as
        ' the buttons. Any other value, including the 0 set on close, does nothing.
        If G.FD = 201 Then
            MedicalCertificate.ShowDialog()
        End If
        If G.FD = 202 Then
            LeaveLetter.ShowDialog()
        End If
        If G.FD = 203 Then
            RefLetter.ShowDialog()
        End If
        If G.FD = 204 Then
            Deathcertificate.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Calling devent on key release makes arrow-key moves through the grid refresh the tree once
    ''' the key is let go.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub
    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace reach the box. Char.IsNumber also lets
        ' through other Unicode numerals, which the parse in KeyUp rejects.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' An empty box removes the filter. A value that fails to parse as a Long exits and leaves
        ' the previous filter in place. For example, typing 125 gives the filter OPDID =125, which
        ' shows only that record.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.OPDDis.DefaultView.RowFilter = Nothing
        Else
            Dim AdmNo As Long
            If Not Long.TryParse(ToolStripTextBox2.Text, AdmNo) Then Exit Sub
            DS.OPDDis.DefaultView.RowFilter = "OPDID =" & AdmNo
        End If
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
