''' <summary>
''' Lists LHview rows from the dataset in a grid and lets toolbar controls narrow or reorder them.
''' Each filter control overwrites the one RowFilter on the table's default view, so only the most
''' recently used filter applies. The date picker is added to the toolbar at load time. Closing sets
''' G.FD to 0 and resets the parent window's tree, picture and labels.
''' </summary>
Public Class LHistory
    Dim G As New glob
    Private WithEvents dtp As New DateTimePicker
    Private Sub LHistory_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        ' Empties the parent's tree and puts its header picture and both labels back to fixed
        ' values.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  clinicsoft.example"
    End Sub

    Private Sub LHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LHviewTableAdapter.Fill(Me.DataSet1.LHview)
        ' Switching off auto-generation before binding keeps the grid to its designer columns
        ' instead of adding one per table column.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DataSet1.LHview
        ' A ToolStrip cannot hold a DateTimePicker directly, so it is wrapped in a host; the
        ' WithEvents field is what lets dtp_ValueChanged fire.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Digits and control keys such as Backspace get through; every other key is swallowed.
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' Clearing the box removes any filter, including a name or date filter set by another
        ' control.
        If ToolStripTextBox2.Text = String.Empty Then
            DataSet1.LHview.DefaultView.RowFilter = Nothing
        Else
            ' KeyPress lets only digits and control keys through, but pasted text does not pass
            ' through it, so the text is parsed first; MaxLength is 10, at most 9,999,999,999.
            Dim D As Long
            If Long.TryParse(ToolStripTextBox2.Text, D) Then
                DataSet1.LHview.DefaultView.RowFilter = "Lhistory =" & D
            End If
        End If
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim USNAME As String = ToolStripTextBox1.Text
        ' Doubling quotes and bracketing *, %, [ and ] keeps any typed name a valid filter literal;
        ' the trailing % makes a prefix match, so "an" finds "anna".
        DataSet1.LHview.DefaultView.RowFilter = "UserName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by LID ascending, 1 by UserName A to Z, 2 by UserName Z to A; any other
        ' index leaves the order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(LID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(UserName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(UserName, System.ComponentModel.ListSortDirection.Descending)
        End If

    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' The comparison is strict against midnight of the chosen day, and the date text follows
        ' the current culture's format.
        DataSet1.LHview.DefaultView.RowFilter = "LDate > '" & dtp.Value.Date.ToString & "'"
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Opens Support modally, so this form waits until it closes.
        Support.ShowDialog()
    End Sub
End Class
