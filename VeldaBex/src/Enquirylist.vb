' Shows enquiry records in a bound grid and lets the user add, edit, delete, filter, sort and
' print them. Load fills the Enquiry table of the typed dataset and binds the grid to it, and the
' filters and sorts then act on that table's default view. Before the Enquiry dialog opens, G.FD
' is set to 0 for a new record or 1 for an existing one, and G.od is given the selected ID. The
' field a first holds the loaded row count and later the selected record's ID from column 0.
Imports System.Windows.Forms
Public Class Enquirylist
    Dim G As New glob
    Dim rind As Integer
    ''' <summary>
    ''' Holds either the row count or the last selected ID, depending on which handler ran last.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Created here but shown only after Load hosts it in the toolbar; WithEvents lets
    ''' dtp_ValueChanged receive its changes.
    ''' </summary>
    Private WithEvents dtp As New DateTimePicker
    
    Dim sFunctions As New ClsFunctions

    Private Sub Enquirylist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.FD = 0
        ' Fill must run before binding and counting, so that a reflects the loaded rows.
        Me.EnquiryTableAdapter.Fill(Me.DS.Enquiry)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.DS.Enquiry
        ' Moving from no selection to index 0 raises SelectedIndexChanged, so the grid starts out
        ' sorted by EnquiryID.
        ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        asetup()
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
    End Sub

    ''' <summary>
    ''' Turns Modify, Delete and the grid off when a is 0, so an empty table offers nothing to edit.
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
        Try
            ' With no current row this throws and the exception is swallowed, so a keeps its
            ' previous value and that value still goes to G.od.
            rind = DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = a
    End Sub
   
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Reuses the ID captured by the preceding Click instead of reading the row again.
        G.od = a
        G.FD = 1
        Enquiry.ShowDialog()
    End Sub
    Private Sub deleter()
        Dim Message, Style, Msg
        ' A Yes/No box with a critical icon and No as the default button, so pressing Enter
        ' declines.
        Style = vbYesNo + vbCritical + vbDefaultButton2
        Message = "Delete Record, YES, continue!!"
        Msg = MsgBox(Message, Style, "")
        If Msg = vbYes Then
            If DataGridView1.CurrentRow IsNot Nothing Then
                ' Re-reads the key from the shown row so that Find, which searches the table's
                ' primary key, targets the visible record.
                a = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            End If
            Dim r As DataRow
            r = Me.DS.Enquiry.Rows.Find(a)
            ' Delete only marks the row, and Update sends that deletion to the database; any
            ' failure propagates to DeleteToolStripButton_Click.
            r.Delete()
            EnquiryTableAdapter.Update(DS.Enquiry)
            MsgBox("Record Succsesfully Deleted....")
        End If

        ' After the last row is gone, resets the mode flag and restores the parent window's tree,
        ' picture and labels to their defaults.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  clinicsoft.example"
        Else
            ' When rows remain, the new current row's ID becomes G.od.
            Try
                rind = DataGridView1.CurrentRow.Index
                a = DataGridView1.Item(0, rind).Value
            Catch ex As Exception
            End Try
            G.od = a
        End If
    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim x As String
        x = ToolStripTextBox1.Text
        Dim filterText As String = ""
        For Each ch As Char In ToolStripTextBox1.Text
            ' Brackets make these wildcard characters match literally, so typing 50% builds 50[%].
            If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                filterText &= "[" & ch & "]"
            Else
                filterText &= ch
            End If
        Next
        ' Doubling quotes keeps the literal intact, and the trailing % makes this a prefix match:
        ' typing Jo gives EName like 'Jo%'.
        DS.Enquiry.DefaultView.RowFilter = "EName like '" + filterText.Replace("'", "''") + "%'"

    End Sub

    ''' <summary>
    ''' Index 0 sorts by EnquiryID, 1 by EName A to Z, and 2 by EName Z to A; any other index leaves
    ''' the order unchanged.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(EnquiryID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(EName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(EName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        G.FD = 0
        Enquiry.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        G.FD = 1
        G.od = a
        Enquiry.ShowDialog()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            ' Any exception from deleter, such as the database refusing the delete, shows a
            ' message and refills the table so the grid matches the stored rows again.
            deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            Me.EnquiryTableAdapter.Fill(Me.DS.Enquiry)
        End Try
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' RowFilter holds a single expression, so picking a date replaces any name filter, and the
        ' reverse also holds.
        DS.Enquiry.DefaultView.RowFilter = "Date = '" + dtp.Value.Date.ToString + "'"

    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("Enquiryreport")
    End Sub

    ''' <summary>
    ''' This handler and RowsRemoved keep Modify, Delete and the grid enabled only while rows exist.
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

    ''' <summary>
    ''' Because deleter removes the bound row, this handler runs afterwards and disables the
    ''' controls once the last row is gone.
    ''' </summary>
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

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub
End Class
