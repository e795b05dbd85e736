''' <summary>
''' A form that lists OPD credit and debit rows in a grid, lets the user narrow them by OPD ID or
''' name prefix and re-sort them, and opens either an Invoice or a Receipt inside the main window's
''' right-hand panel. Before a target form is shown, the handlers write values into the shared GAtr
''' and G objects, such as FrmStatus, VouType, od and UP. The Receipt path pre-loads that form's
''' TransactionDetails table with a CR line for the selected row's ledger and a DR line for ledger
''' 3.
''' </summary>
Public Class OPDCrdr
    Dim GAtr As New GlobAttributes()
    Dim G As New glob

    Private Sub OPDCrdr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before binding so the grid opens populated. With AutoGenerateColumns
        ' off, only the designer columns appear, so the indexes 0 and 6 used below refer to those
        ' columns.
        Me.OPD_Cr_DrTableAdapter.Fill(Me.VeldaBexViewDataSet.OPD_Cr_Dr)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.VeldaBexViewDataSet.OPD_Cr_Dr
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GAtr.FrmStatus = 0
        ' TopLevel must be False before the form is added to a panel's Controls, because WinForms
        ' throws if a top-level form is added as a child control.
        Invoice.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Invoice)
        Invoice.Show()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Dim SI As Object
        ' This assumes a row is selected; the value in column 0 is converted to an Integer for
        ' G.od, so a cell holding "125" gives 125.
        SI = DataGridView1.CurrentRow.Index
        G.od = CInt(DataGridView1.Item(0, SI).Value)
        GAtr.FrmStatus = 0
        Invoice.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Invoice)
        Invoice.Show()
    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
        ' With zero rows, the row-dependent buttons and the grid are disabled; otherwise they are
        ' enabled again.
        If DataGridView1.Rows.Count = 0 Then
            Button8.Enabled = False
            Button1.Enabled = False
            NewToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button8.Enabled = True
            Button1.Enabled = True
            NewToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)
        If DataGridView1.Rows.Count = 0 Then
            Button8.Enabled = False
            Button1.Enabled = False
            NewToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button8.Enabled = True
            Button1.Enabled = True
            NewToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        ' Each keystroke starts out accepted and is rejected only by the test below.
        e.Handled = False
        ' Only digits and control keys such as Backspace get through, so the parse below normally
        ' receives a numeric string; MaxLength 10 keeps it within Long.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' Clearing the box removes the filter and shows all rows. Text such as "42" produces the
        ' filter "OPDID =42". If parsing fails, the previous filter stays in place.
        If ToolStripTextBox2.Text = String.Empty Then
            Me.VeldaBexViewDataSet.OPD_Cr_Dr.DefaultView.RowFilter = Nothing
        Else
            Dim pid As Long
            If Long.TryParse(ToolStripTextBox2.Text, pid) Then
                Me.VeldaBexViewDataSet.OPD_Cr_Dr.DefaultView.RowFilter = "OPDID =" & pid
            End If
        End If
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim s As String = ToolStripTextBox1.Text
        ' The typed text goes through ClsFunctions.EscapeLike and is followed by %, giving a
        ' prefix match on PName.
        VeldaBexViewDataSet.OPD_Cr_Dr.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by OPDID, 1 by name A–Z and 2 by name Z–A; any other index leaves the
        ' order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then DataGridView1.Sort(OPDID, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 1 Then DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Ascending)
        If ToolStripComboBox1.SelectedIndex = 2 Then DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim OPDR As Object
        Dim LedgerID As Integer
        OPDR = DataGridView1.CurrentRow.Index
        LedgerID = CInt(DataGridView1.Item(6, OPDR).Value)
        ' Clearing first leaves exactly the two lines added below in Receipt's table.
        Receipt.VeldaBexDataSet.TransactionDetails.Clear()
        Dim newRow3 As System.Data.DataRow = Receipt.VeldaBexDataSet.TransactionDetails.NewRow()
        newRow3(2) = "CR"
        newRow3(3) = LedgerID
        ' Columns 4 and 5 start at zero on both lines.
        newRow3(4) = 0
        newRow3(5) = 0
        Receipt.VeldaBexDataSet.TransactionDetails.Rows.Add(newRow3)
        Dim newRow4 As System.Data.DataRow = Receipt.VeldaBexDataSet.TransactionDetails.NewRow()
        newRow4(2) = "DR"
        newRow4(3) = 3
        newRow4(4) = 0
        newRow4(5) = 0
        Receipt.VeldaBexDataSet.TransactionDetails.Rows.Add(newRow4)
        G.UP = 1
        GAtr.FrmStatus = 0
        GAtr.VouType = "Receipt"
        Receipt.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Receipt)
        Receipt.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' The support form opens modally, blocking this form until it closes.
        Support.ShowDialog()
    End Sub
End Class
