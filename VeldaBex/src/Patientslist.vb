' Lists patients from the PatientDB table in a grid and mirrors the selected row onto the MDI
' parent form: its two labels, its picture and its tree view. Load fills the dataset, binds the
' grid and calls asetup, which enables the controls and, when rows exist, runs devent for the
' current row. devent reads the ID from grid column 0, stores it in G.od, refills Popdview1 for
' that ID and rebuilds the parent's tree from those rows. Clicks, key presses and deletes all
' return to devent, while new and edit set G.FD and open PatientEntry modally. The two toolbar
' text boxes filter the bound view by name prefix or by exact ID.
Imports System.Data.OleDb
Imports System.IO
Imports System.ComponentModel

Public Class Patientslist
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' Index of the grid's current row, read again before each use rather than kept in step with
    ''' the selection.
    ''' </summary>
    Dim rind As Integer
    ''' <summary>
    ''' Shared by Load and devent: Load stores the row count here for asetup, and devent then
    ''' overwrites it with the selected ID, so its meaning depends on which ran last.
    ''' </summary>
    Dim a As Integer
    Dim sFunctions As New ClsFunctions
#Region " Design Time Property changes"
#End Region
#Region " All Form Property "
    Private Sub Patientslist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resetting G.FD and the parent's tree, picture and labels leaves the MDI parent showing
        ' no patient once this list closes.
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.meltara.com"
    End Sub
    Private Sub Patientslist_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        ' Fill runs before the grid is bound, so the row count read below already includes the
        ' loaded data.
        Me.PatientDBTableAdapter.Fill(Me.DS.PatientDB)
        ' With generation off, only the designer's columns appear; column 0 must still hold the ID
        ' that devent, delete and editentry read.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.PatientDB
        ' Setting index 0 raises SelectedIndexChanged, which sorts the grid by PatientID
        ' ascending.
        ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        asetup()
        DataGridView1.Focus()
    End Sub
#End Region
#Region " Sub & Function "
    ''' <summary>
    ''' Example: a = 0 disables Modify, Delete and the grid; a = 5 enables them and shows the
    ''' current row through devent.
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
            devent()
        End If

    End Sub
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub
    Private Sub devent()
        Try
            rind = DataGridView1.CurrentRow.Index
            ' If there is no current row, nothing is shown, so a stale value in a
            ' (possibly the row count set in Load) is never used as the ID below.
            a = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
            Exit Sub
        End Try
        G.od = a
        lblSelRec.Text = a
        ' Popdview1 is refilled with only the rows for this ID, and its first row supplies the
        ' labels, picture and tree root.
        Me.Popdview1TableAdapter.Fill(Me.DS.Popdview1, a)
        Dim row As DataRow = DS.Popdview1.Rows(0)
        ' Columns 1 and 2 are joined with a period and space, so values A and B give "A. B".
        MDIParent1.L1.Text = row.Item(1) & ". " & row.Item(2)
        MDIParent1.L2.Text = row.Item(3)
        Dim b() As Byte
        Dim sr As System.IO.MemoryStream
        Dim oldImg As System.Drawing.Image = MDIParent1.Mpic1.Image
        ' A null column 4 falls back to the bundled icon; otherwise its bytes are decoded into an
        ' image.
        If row.Item(4) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            b = row.Item(4)
            ' The stream stays open because an Image made by FromStream needs its stream for as
            ' long as the image is used.
            sr = New System.IO.MemoryStream(b)
            MDIParent1.Mpic1.Image = System.Drawing.Image.FromStream(sr)
        End If
        ' Disposing only when the object changed avoids disposing the image that is now on
        ' display.
        If oldImg IsNot Nothing AndAlso oldImg IsNot MDIParent1.Mpic1.Image Then
            oldImg.Dispose()
        End If

        ' The tree is rebuilt on each call: a root for the patient, one "Patients OPD List" child,
        ' and under it one node per qualifying Popdview1 row.
        MDIParent1.TreeView1.Nodes.Clear()
        ' Image indexes 0, 1 and 2 below refer to this form's ImageList1.
        MDIParent1.TreeView1.ImageList = ImageList1
        Dim treeNode As New TreeNode(row.Item(1) & ". " & row.Item(2))
        MDIParent1.TreeView1.Nodes.Add(treeNode)
        treeNode.ImageIndex = 0
        treeNode.SelectedImageIndex = 0
        treeNode.ForeColor = Color.DarkGreen
        Dim treeNode2 As New TreeNode("Patients OPD List")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(treeNode2)
        treeNode2.ImageIndex = 1
        treeNode2.SelectedImageIndex = 1
        treeNode2.ForeColor = Color.Maroon
        For Each row1 As DataRow In DS.Popdview1
            ' Rows with a null column 5 add no node, so such a patient shows an empty "Patients
            ' OPD List" branch.
            If row1.Item(5) Is DBNull.Value Then
            Else
                Dim treeNode1 As New TreeNode(row1.Item(5))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(treeNode1)
                treeNode1.ImageIndex = 2
                treeNode1.SelectedImageIndex = 2
                treeNode1.ForeColor = Color.DarkBlue
            End If

        Next
        MDIParent1.TreeView1.ExpandAll()
        ' Selecting the root keeps the highlight on the patient node after each rebuild.
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
    End Sub
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        editentry()
    End Sub

    Private Sub delete()
        ' A zero in Pr.D ends the delete with a message before any confirmation is asked.
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        Dim i As Object
        Dim j As Object
        ' The style flags add up to Yes/No buttons, a critical icon and No as the default, so
        ' pressing Enter does not delete.
        j = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        i = MsgBox("Delete Record, YES, continue!!", j, "")
        If i = MsgBoxResult.Yes Then
            ' Find needs a primary key on PatientDB. a is the ID of the row that is current now.
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
            Dim rm As DataRow = DS.PatientDB.Rows.Find(a)
            rm.Delete()
            ' Update sends the pending deletion to the database; any exception here reaches
            ' DeleteToolStripButton_Click.
            PatientDBTableAdapter.Update(DS.PatientDB)
            MsgBox("Record Succsesfully Deleted....")
        End If
        ' This check also runs after a No answer, which then just redraws the current row through
        ' devent.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  Meltara.com"
        Else : devent()
        End If
    End Sub

#End Region
#Region " All Menu Click & Event "
    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub
    Private Sub ModifyToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub
    Private Sub DeleteToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            delete()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' Refilling after a failure brings the grid back in line with the database.
            Me.PatientDBTableAdapter.Fill(Me.DS.PatientDB)
        End Try
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim findstring As String = ToolStripTextBox1.Text
        ' The typed text, passed through EscapeLike, becomes a prefix match followed by %; this
        ' replaces any ID filter set by the other box.
        DS.PatientDB.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID, 1 and 2 sort by name ascending and descending; any other index
        ' keeps the current order.
        If ToolStripComboBox1.SelectedIndex = 0 Then 'ALL Selected in combo box
            DataGridView1.Sort(PatientID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then 'Ascending Selected in combo box
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then 'Descending Selected in combo box
            DataGridView1.Sort(PName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub
    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        ' Only digits and control keys such as Backspace pass, so typing cannot put letters in the
        ' ID box.
        e.Handled = False
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        If ToolStripTextBox2.Text = String.Empty Then
            ' Clearing the box removes the whole filter, including a name filter set by the other
            ' box.
            DS.PatientDB.DefaultView.RowFilter = Nothing
            Exit Sub
        Else
            Dim myNumb As Long
            ' TryParse still guards against pasted text or values too large for Long, leaving the
            ' previous filter in place.
            If Not Long.TryParse(ToolStripTextBox2.Text, myNumb) Then Exit Sub
            ' Example: 42 gives the filter "PatientID =42".
            DS.PatientDB.DefaultView.RowFilter = "PatientID =" & myNumb
        End If
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("Patientreport")
    End Sub
    ''' <summary>
    ''' RowsAdded and RowsRemoved keep the buttons in step with the visible rows when a filter hides
    ''' or shows them.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' The same checks as asetup, but on the live row count and without calling devent.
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
        ' A filter with no matches removes every row, which disables the buttons and grid here.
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
            Exit Sub
        End If
        ' G.FD is 0 here and 1 in editentry, while G.od is left unchanged.
        G.FD = 0
        PatientEntry.ShowDialog()
    End Sub
    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        ' CurrentRow is read directly, so this needs a current row; the Modify button and the grid
        ' are disabled whenever no rows are shown.
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        G.od = a
        ' ShowDialog blocks until PatientEntry closes; this method does not refill the list
        ' afterwards.
        PatientEntry.ShowDialog()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
#End Region

End Class
