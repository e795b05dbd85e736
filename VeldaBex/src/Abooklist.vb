' Shows the address book table DS.Abook in a grid where the user can filter it by name prefix or
' exact ID, sort it, delete rows, and open the Abook or Appointments dialogs. Selecting a row
' calls devent, which loads that contact's abookview rows into the MDI parent's caption, picture
' and appointment tree. G carries state to the dialogs: G.od holds the chosen contact ID and G.FD
' is 0 for a new record or 1 for modify. Each is set just before ShowDialog is called.
Imports System.Data.OleDb
Imports System.IO
Public Class Abooklist
    Private G As New glob
    ''' <summary>
    ''' Index of the grid's current row, used only to read that row's column 0.
    ''' </summary>
    Dim rind As Integer
    ''' <summary>
    ''' Holds the grid row count right after load, which asetup tests for zero, and later the
    ''' contact ID read from column 0 of the selected row.
    ''' </summary>
    Dim a As Integer
    Dim sFunctions As New ClsFunctions

    ''' <summary>
    ''' Resets FD and puts the MDI parent's tree, picture and labels back to their defaults, so no
    ''' contact's details stay visible after the list closes.
    ''' </summary>
    Private Sub Abooklist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Ophthalmology v 1.5"
        MDIParent1.L2.Text = "www.clinicvendor.example"
    End Sub

    Private Sub Patientslist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        G.FD = 0
        Me.AbookTableAdapter.Fill(Me.DS.Abook)
        ' Turning off generated columns keeps only the designer-defined columns, whose column 0
        ' the code reads as the contact ID.
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.DS.Abook
        ' Setting the index raises SelectedIndexChanged, so the list opens sorted by AbookID
        ' ascending.
        Me.ToolStripComboBox1.SelectedIndex = 0

        ' Counted after binding. With 0 rows, asetup disables Modify, Delete and the grid and
        ' skips devent.
        a = Me.DataGridView1.Rows.Count()
        asetup()

    End Sub
    Private Sub asetup()

        If a = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
            devent()
        End If

    End Sub
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click


        devent()


    End Sub
    Private Sub devent()
        Try

            ' If the grid has no current row, nothing is shown, because a may still hold its
            ' previous value, which right after load is the row count, not an ID.
            rind = Me.DataGridView1.CurrentRow.Index
            ' Column 0's value is the ID passed to the abookview fill here and used for the
            ' primary-key Find in delete.
            a = Me.DataGridView1(0, rind).Value

        Catch ex As Exception
            Exit Sub
        End Try

        ' Set before the fill, so G.od always names the contact whose details are shown.
        G.od = a
        Me.AbookviewTableAdapter.Fill(Me.DS.abookview, a)

        ' Columns 1 and 2 of the first row form the caption, for example "1. Smith". Column 3
        ' holds the photo bytes and column 5 of each row holds an appointment.
        Dim p6 As DataRow = DS.abookview.Rows(0)
        MDIParent1.L1.Text = p6(1) & ". " & p6(2)

        ' A null photo shows the clinic icon, not the picture of the contact before.
        If p6(3) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim mby() As Byte
            mby = p6(3)
            Dim mstream As New System.IO.MemoryStream(mby)

            MDIParent1.Mpic1.Image = Image.FromStream(mstream)
        End If

        ' The tree is rebuilt each time: the root is the contact, its single child is the
        ' appointments folder at Nodes(0).Nodes(0), and each appointment is added under that
        ' folder. Image indexes 0, 1 and 2 select entries in ImageList1.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.TreeView1.ImageList = ImageList1

        Dim triX As New TreeNode((p6(1) & ". " & p6(2)))
        MDIParent1.TreeView1.Nodes.Add(triX)
        triX.ImageIndex = 0
        triX.SelectedImageIndex = 0
        triX.ForeColor = Color.DarkGreen

        Dim trib As New TreeNode("Persons Appointments")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(trib)
        trib.ImageIndex = 1
        trib.SelectedImageIndex = 1
        trib.ForeColor = Color.Maroon
        Dim p As DataRow
        For Each p In DS.abookview

            ' A row whose column 5 is null adds no node, so the folder can stay empty.
            If p(5) Is DBNull.Value Then

            Else
                Dim triC As New TreeNode((p(5)))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(triC)
                triC.ImageIndex = 2
                triC.SelectedImageIndex = 2
                triC.ForeColor = Color.DarkBlue
            End If

        Next
        MDIParent1.TreeView1.ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)

    End Sub
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        ' Modify mode reuses the G.od set by the last devent, which the preceding click triggered.
        G.FD = 1
        Abook.ShowDialog()

    End Sub
    Private Sub delete()

        'Message if user wants to delete -----------------------------Start
        Dim u, msg As Object
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        msg = CInt(MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2)
        u = MsgBox("Delete Record, YES, continue!!", msg, "")
        If u = MsgBoxResult.Yes Then

            rind = Me.DataGridView1.CurrentRow.Index
            a = Me.DataGridView1(0, rind).Value
            ' Find looks the row up by Abook's primary key. Delete only marks it, and Update then
            ' sends the delete to the database. Exceptions from Update reach
            ' DeleteToolStripButton_Click.
            Dim p As DataRow = DS.Abook.Rows.Find(Me.a)

            p.Delete()
            Me.AbookTableAdapter.Update(DS.Abook)
            MsgBox("Record Succsesfully Deleted....")
        End If
        ' Runs whether or not the user confirmed. An empty grid clears the MDI panel; otherwise
        ' devent shows the row that is now current.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            devent()
        End If
    End Sub
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' New mode leaves G.od unchanged.
        G.FD = 0
        Abook.ShowDialog()
    End Sub
    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        G.FD = 1
        rind = Me.DataGridView1.CurrentRow.Index
        a = Me.DataGridView1(0, rind).Value
        G.od = a
        Abook.ShowDialog()
    End Sub
    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click


        Try
            delete()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            ' After a failed update, the table is reloaded from the database.
            Me.AbookTableAdapter.Fill(DS.Abook)
        End Try


    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp

        Dim rawd As String = Me.ToolStripTextBox1.Text
        ' Prefix match: typing "Sm" gives the filter AName like 'Sm%', with the typed text passed
        ' through EscapeLike before it is quoted.
        DS.Abook.DefaultView.RowFilter = "AName like '" & ClsFunctions.EscapeLike(Me.ToolStripTextBox1.Text) & "%'"


    End Sub
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged


        ' Index 0 sorts by ID ascending, 1 by name A to Z, and 2 by name Z to A.
        If ToolStripComboBox1.SelectedIndex = 0 Then

            Me.DataGridView1.Sort(AbookID, System.ComponentModel.ListSortDirection.Ascending)

        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then

            Me.DataGridView1.Sort(Aname, System.ComponentModel.ListSortDirection.Ascending)

        End If

        If ToolStripComboBox1.SelectedIndex = 2 Then

            Me.DataGridView1.Sort(Aname, System.ComponentModel.ListSortDirection.Descending)

        End If
    End Sub
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' Passes the report name to the shared report helper.
        sFunctions.setReportViewer("Abookreport")
    End Sub
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged

        ' Same enabling rule as asetup, but it does not call devent.
        If DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If

    End Sub
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.Rows.Count = 0 Then
            Me.ModifyToolStripButton.Enabled = False
            Me.DeleteToolStripButton.Enabled = False
            Me.DataGridView1.Enabled = False
        Else
            Me.ModifyToolStripButton.Enabled = True
            Me.DeleteToolStripButton.Enabled = True
            Me.DataGridView1.Enabled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Rejects every key that is not a digit or a control character, so Backspace still edits
        ' the box.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' Empty text removes the filter and shows all rows. Otherwise "42" gives "AbookID =42".
        ' Text that does not parse as a Long leaves the previous filter in place.
        If Me.ToolStripTextBox2.Text = String.Empty Then
            DS.Abook.DefaultView.RowFilter = Nothing

        Else
            Dim resultval As Long
            If Long.TryParse(Me.ToolStripTextBox2.Text, resultval) Then
                DS.Abook.DefaultView.RowFilter = "AbookID =" & resultval
            End If
        End If
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens Appointments for the selected contact, with G.od set to its ID and FD reset to 0.
        rind = Me.DataGridView1.CurrentRow.Index
        a = Me.DataGridView1(0, rind).Value
        G.od = a
        G.FD = 0
        Appointments.ShowDialog()
    End Sub
End Class
