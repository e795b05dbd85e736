''' <summary>
''' Lists patients from the PatientDB table in a grid and, when a row is chosen, loads that
''' patient's Popdview1 rows to fill the main MDI window's labels, picture and tree of OPD entries.
''' On load the table is filled, then asetup picks the first row; grid clicks and key-ups call
''' devent, which reads the current row's first-column ID into currentId and G.od before filling the
''' view. The toolbar filters the grid by name prefix or numeric ID and sorts it by the combo
''' choice. Closing resets the main window to its default header.
''' </summary>
Public Class PLforOPD
    Dim G As New glob
    ''' <summary>
    ''' rind is the grid's current row index from devent; currentId holds the row count during load,
    ''' then the selected patient ID.
    ''' </summary>
    Dim rind As Integer
    Dim currentId As Integer
    ''' <summary>
    ''' Undoes what devent wrote to the main window: clears the tree and puts back the default icon
    ''' and header text.
    ''' </summary>
    Private Sub PLforOPD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  Meltara.example"
    End Sub
    Private Sub PLforOPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        Me.PatientDBTableAdapter.Fill(Me.DS.PatientDB)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.PatientDB

        ToolStripComboBox1.SelectedIndex = 0
        ' The row count lets asetup detect an empty table and disable the grid and entry buttons,
        ' so devent, which reads row 0, is not reached.
        currentId = DataGridView1.Rows.Count
        asetup()
        DataGridView1.Focus()
    End Sub
    Private Sub asetup()
        If currentId = 0 Then

            DataGridView1.Enabled = False
            Button1.Enabled = False
            NewToolStripButton.Enabled = False

        Else
            currentId = DataGridView1.Item(0, 0).Value
            G.od = currentId
            devent()
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
    
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub
    Private Sub devent()
        Try
            ' With no current row the exception is swallowed and currentId keeps its previous
            ' value, so the previous patient is reloaded.
            rind = DataGridView1.CurrentRow.Index
            currentId = DataGridView1.Item(0, rind).Value
        Catch ex As Exception

        End Try
        G.od = currentId
        Popdview1TableAdapter.Fill(Me.DS.Popdview1, currentId)
        ' Fields 1 to 4 come from the first view row only, while the loop below reads column 5
        ' from every row; an ID with no view rows makes Rows(0) throw.
        Dim r As Data.DataRow = Me.DS.Popdview1.Rows(0)
        MDIParent1.L1.Text = r(1) & ". " & r(2)
        MDIParent1.L2.Text = r(3)
        ' With no photo, the main window shows the clinic icon, not the photo of a patient before.
        If r(4) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else

            ' Non-null photo values are byte arrays decoded into an image through a memory stream.
            Dim img() As Byte = DirectCast(r(4), Byte())
            Dim MS As New System.IO.MemoryStream(img)
            MDIParent1.Mpic1.Image = Image.FromStream(MS)
        End If

        ' The tree is rebuilt on each call: patient name as root, one list node under it, and one
        ' node per entry; image indexes 0, 1 and 2 pick icons from ImageList1 by level.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.TreeView1.ImageList = Me.ImageList1
        Dim tr As New TreeNode(r(1) & ". " & r(2))
        MDIParent1.TreeView1.Nodes.Add(tr)
        tr.ImageIndex = 0
        tr.SelectedImageIndex = 0
        tr.ForeColor = Color.DarkGreen
        Dim o As New TreeNode("Patients OPD List")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(o)
        o.ImageIndex = 1
        o.SelectedImageIndex = 1
        o.ForeColor = Color.Maroon
        For Each p As Data.DataRow In Me.DS.Popdview1
            ' Rows with null column 5 add no node, so if every row is null the list node stays
            ' empty.
            If p(5) Is DBNull.Value Then
            Else
                Dim t As New TreeNode(p(5))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(t)
                t.ImageIndex = 2
                t.SelectedImageIndex = 2
                t.ForeColor = Color.DarkBlue
            End If
        Next
        MDIParent1.TreeView1.ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Double-click, Button1 and NewToolStripButton all open the same NewOPDEntry dialog
        ' modally.
        NewOPDEntry.ShowDialog()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NewOPDEntry.ShowDialog()
    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp

        Dim search As String = ToolStripTextBox1.Text
        ' Prefix match: typing Ra gives PName like 'Ra%' after escaping; this replaces any ID
        ' filter, since both boxes set the same RowFilter.
        DS.PatientDB.DefaultView.RowFilter = ("PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'")

    End Sub
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID ascending and is also applied on load, 1 sorts names A to Z, 2 sorts
        ' them Z to A.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(PatientID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        NewOPDEntry.ShowDialog()
    End Sub
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub
 
    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace reach the ID box.
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        
        If ToolStripTextBox2.Text = String.Empty Then
            ' An empty box removes whichever filter was last set, by name or by ID.
            DS.PatientDB.DefaultView.RowFilter = Nothing
        Else
            Dim id As Long
            ' Typing 42 gives the filter PatientID =42; text that does not parse as a Long, such
            ' as digits past its range, leaves the previous filter in place.
            If Not Long.TryParse(ToolStripTextBox2.Text, id) Then Exit Sub
            DS.PatientDB.DefaultView.RowFilter = ("PatientID =" & id)
        End If
        

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

End Class
