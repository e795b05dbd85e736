' Lists appointments in a grid bound to the AppointmentView table, with a doctor tree beside it
' and toolbar controls that filter, sort, edit, delete and print. Selecting a doctor sets a row
' filter and fills MDIParent1's header: two labels, a photo and a tree of that doctor's visit
' entries. Selecting the root node, or closing the form, puts the header back to its default text
' and icon. The field a first holds the grid's row count and later the selected appointment ID.
' That ID is copied into G.od, with G.FD set to 1, before the Appointments dialog is shown.
Imports System.ComponentModel
Public Class Appointmentlist
    Dim G As New glob
    ''' <summary>
    ''' Index of the grid row last read as current.
    ''' </summary>
    Dim rind As Integer
    Dim a As Integer
    Dim datepic As Date
    ''' <summary>
    ''' Created in code rather than by the designer and hosted in ToolStrip1 at load; WithEvents
    ''' lets dtp_ValueChanged handle its changes.
    ''' </summary>
    Private WithEvents dtp As New DateTimePicker
    Dim sFunctions As New ClsFunctions
    Private Sub Appointmentlist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the parent's doctor tree and restores its default icon and labels, the same reset
        ' the root node selection performs.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  clinicdesk.example"
    End Sub

    Private Sub Appointmentlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two table fills before the tree loop are needed: the grid binds to AppointmentView,
        ' and the loop reads DocDB.
        Me.AppointmentViewTableAdapter.Fill(Me.DS.AppointmentView)
        Me.DocDBTableAdapter.Fill(Me.DS.DocDB)
        G.FD = 0
        Me.AppointmentTableAdapter.Fill(Me.DS.Appointment)
        DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.DS.AppointmentView
        Me.ToolStripComboBox1.SelectedIndex = 0
        ' At this point a is a row count, which asetup reads; a grid click later overwrites it
        ' with an appointment ID.
        a = Me.DataGridView1.Rows.Count
        asetup()
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
        Dim Newnode As TreeNode
        For Each drow As DataRow In DS.DocDB.Rows
            ' Node text joins columns 4 and 1 with a dot, and Tag keeps DoctID so AfterSelect can
            ' read the id back.
            Newnode = New TreeNode(drow(4) & "." & drow(1))
            Me.TreeView1.ImageList = Me.ImageList2
            Newnode.Tag = drow("DoctID")
            ' Doctors go under the first root node, so they sit at level 1, which AfterSelect uses
            ' to tell a doctor from the root.
            Me.TreeView1.Nodes(0).Nodes.Add(Newnode)
            Newnode.ImageIndex = 1
            Newnode.SelectedImageIndex = 1
            Newnode.ForeColor = Color.DarkBlue
        Next
        Me.TreeView1.ExpandAll()
        ' Selecting the root raises AfterSelect at level 0, which resets the parent header; the
        ' next line then sets the date filter.
        Me.TreeView1.SelectedNode = Me.TreeView1.Nodes(0)
        ' Keeps only appointments dated today or later; the date is inserted into the filter as
        ' text.
        DS.AppointmentView.DefaultView.RowFilter = ("AppDate >= '" & Now.Date & "'")
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e.Node.Level = 1 Then ' doctor selected
            Dim docid As Integer = CInt(e.Node.Tag)
            ' Loads the rows for this doctor; if none come back, the method returns and the
            ' previous filter and header stay as they were.
            Me.DocviewTableAdapter.Fill(Me.DS.Docview, docid)
            If Me.DS.Docview.Rows.Count = 0 Then Return
            Dim drow As DataRow = Me.DS.Docview.Rows(0)
            ' Shows only appointments whose DocName starts with the name in column 2; EscapeLike
            ' is applied so the name is matched as a plain prefix.
            DS.AppointmentView.DefaultView.RowFilter = "DocName like '" & ClsFunctions.EscapeLike(drow(2).ToString()) & "%'"
            MDIParent1.L1.Text = drow(1) & ". " & drow(2)
            MDIParent1.L2.Text = drow(5)

            If drow(4) Is DBNull.Value Then
                MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            Else
                Dim data() As Byte = CType(drow(4), Byte())  ' photo from database into data array
                ' The stream is left open because Image.FromStream needs it for the image's
                ' lifetime; the old image is disposed only after the new one replaces it.
                Dim ms As New System.IO.MemoryStream(data)
                Dim oldImage As System.Drawing.Image = MDIParent1.Mpic1.Image
                MDIParent1.Mpic1.Image = System.Drawing.Image.FromStream(ms)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.TreeView1.ImageList = ImageList1

            Dim docNode As New TreeNode(drow(1) & ". " & drow(2))
            MDIParent1.TreeView1.Nodes.Add(docNode)
            docNode.ImageIndex = 0
            docNode.SelectedImageIndex = 0
            docNode.ForeColor = Color.DarkGreen
            Dim attend As New TreeNode("OPD Attend List")
            MDIParent1.TreeView1.Nodes(0).Nodes.Add(attend)
            attend.ImageIndex = 1
            attend.SelectedImageIndex = 1
            attend.ForeColor = Color.Maroon
            Dim Newnode As TreeNode
            ' Each Docview row with a non-null column 3 becomes a child of "OPD Attend List"; rows
            ' with a null value there are skipped.
            For Each visitRow As DataRow In DS.Docview
                If visitRow(3) Is DBNull.Value Then Continue For
                Newnode = New TreeNode(visitRow(3))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Newnode)
                Newnode.ImageIndex = 2
                Newnode.SelectedImageIndex = 2
                Newnode.ForeColor = Color.DarkBlue
            Next
            MDIParent1.TreeView1.ExpandAll()
            MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
        Else
            ' Any node that is not at level 1 resets the header and goes back to the from-today
            ' date filter.
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  clinicdesk.example"
            DS.AppointmentView.DefaultView.RowFilter = ("AppDate >= '" & Now.Date & "'")
        End If
    End Sub
    ''' <summary>
    ''' Enables editing controls from a: for example, a = 0 at load disables Modify, Delete and the
    ''' grid, and any other value enables them.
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
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' If there is no current row, the exception is swallowed, and rind and a keep their
        ' previous values.
        Try
            rind = Me.DataGridView1.CurrentRow.Index
            a = CInt(DataGridView1.Item(0, rind).Value)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Opens the dialog for the ID stored by the last click, not by re-reading the current row.
        G.od = a
        G.FD = 1
        Appointments.ShowDialog()
    End Sub

    Private Sub deleter()
        Dim mgc As Object
        Dim result As Object
        Try
            ' Re-reads the current row so the delete targets what is selected now.
            rind = Me.DataGridView1.CurrentRow.Index
            a = CInt(DataGridView1.Item(0, rind).Value)
        Catch ex As Exception
        End Try
        ' Yes/No buttons with a critical icon, and No as the default button.
        mgc = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        result = MsgBox("Delete Record, YES, continue!!", mgc, "")
        If (result = MsgBoxResult.Yes) Then
            ' Rows.Find works only if DS.Appointment has a primary key, and it needs the Fill done
            ' just above. Deleting here changes the Appointment table, not the AppointmentView table
            ' the grid shows.
            Me.AppointmentTableAdapter.Fill(Me.DS.Appointment)
            ' Find returns Nothing when no row has key a; then nothing is deleted and no message
            ' appears.
            Dim drow As DataRow = DS.Appointment.Rows.Find(a)
            If drow IsNot Nothing Then
                drow.Delete()
                AppointmentTableAdapter.Update(DS.Appointment)
                MsgBox("Record Successfully Deleted....")
            End If
            Me.AppointmentViewTableAdapter.Fill(Me.DS.AppointmentView)
        End If
        ' The view is refilled above, so the grid no longer holds the deleted row at this point.
        If Me.DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  clinicdesk.example"
        Else
            Try
                rind = Me.DataGridView1.CurrentRow.Index
                a = CInt(DataGridView1.Item(0, rind).Value)
            Catch ex As Exception
            End Try
            G.od = a
        End If
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        ' Unlike the click handlers, this read is not wrapped in Try.
        rind = Me.DataGridView1.CurrentRow.Index
        a = CInt(DataGridView1.Item(0, rind).Value)
        G.od = a
        G.FD = 1
        Appointments.ShowDialog()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        deleter()
        ' Refills the view again after deleter, including when the user answered No.
        Me.AppointmentViewTableAdapter.Fill(Me.DS.AppointmentView)

    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' Each key-up replaces the whole row filter with a name-prefix match, discarding any
        ' doctor or date filter.
        DS.AppointmentView.DefaultView.RowFilter = ("AName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'")
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID ascending, 1 by name ascending and 2 by name descending; any other
        ' index leaves the order unchanged.
        If (Me.ToolStripComboBox1.SelectedIndex = 0) Then
            Me.DataGridView1.Sort(Me.AppointmentID, ListSortDirection.Ascending)
        End If

        If (Me.ToolStripComboBox1.SelectedIndex = 1) Then
            Me.DataGridView1.Sort(Me.AName, ListSortDirection.Ascending)
        End If
        If (Me.ToolStripComboBox1.SelectedIndex = 2) Then
            Me.DataGridView1.Sort(Me.AName, ListSortDirection.Descending)
        End If
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' Matches only appointments on the picked day, replacing the from-today filter.
        DS.AppointmentView.DefaultView.RowFilter = ("AppDate = '" & Me.dtp.Value.Date.ToString & "'")

    End Sub

    ''' <summary>
    ''' This follows the same rule as asetup, using the live grid row count.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        If Me.DataGridView1.Rows.Count = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule when rows leave the grid, so an empty filter result disables Modify
    ''' and Delete.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If Me.DataGridView1.Rows.Count = 0 Then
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
        ' Closing raises FormClosed, which resets the parent header.
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()

    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' Hands the report name "APreports" to ClsFunctions, which shows it.
        sFunctions.setReportViewer("APreports")
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' TopLevel must be False before a Form can be added to a Controls collection; this embeds
        ' Abooklist in the parent's right-hand panel.
        Abooklist.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Abooklist)
        Abooklist.Show()
    End Sub
End Class
