' Lists the rows of the AdmitCr_Dr table in a grid and lets the user narrow them by admit ID or by
' name prefix, or re-sort them. Both filters write the same DefaultView.RowFilter, so the last one
' typed replaces the other. Each action button opens another form embedded in the MDI parent's
' right-hand panel. Before opening, it sets shared values that those forms read. The buttons and
' the grid are enabled only while the grid holds rows.
Imports System.ComponentModel

Public Class AdmitCrdr
    Dim GAtr As New GlobAttributes
    Dim G As New glob

    Private Sub AdmitCrdr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AutoGenerateColumns is turned off before DataSource is set, so only the designer's
        ' columns are shown.
        Me.AdmitCr_DrTableAdapter.Fill(Me.VeldaBexViewDataSet.AdmitCr_Dr)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = VeldaBexViewDataSet.AdmitCr_Dr
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GAtr.FrmStatus = 0
        ' A form must have TopLevel set to False before it can be added to a panel's Controls;
        ' WinForms refuses to add a top-level form as a child.
        AdInvoice.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(AdInvoice)
        AdInvoice.Show()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Dim ind As Object
        ind = DataGridView1.CurrentRow.Index
        ' The value in column 0 of the double-clicked row is placed in G.od before AdInvoice is
        ' shown.
        G.od = DataGridView1.Item(0, ind).Value
        GAtr.FrmStatus = 0
        AdInvoice.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(AdInvoice)
        AdInvoice.Show()
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' An empty grid disables the actions that read DataGridView1.CurrentRow.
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

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' The same check runs on removal, so an empty grid also disables these actions.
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
        e.Handled = False
        ' Only digits and control keys such as Backspace reach the box; setting Handled swallows
        ' every other key.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp

        ' Clearing the box removes the filter and shows all rows again.
        If ToolStripTextBox2.Text = String.Empty Then
            VeldaBexViewDataSet.AdmitCr_Dr.DefaultView.RowFilter = Nothing

        Else
            Dim ss As Long
            ' If parsing fails, for example on a value beyond the Long range, the previous filter
            ' stays in place; typing 42 gives the filter "AdmitID =42".
            If Not Long.TryParse(ToolStripTextBox2.Text, ss) Then Exit Sub
            VeldaBexViewDataSet.AdmitCr_Dr.DefaultView.RowFilter = "AdmitID =" & ss

        End If
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim ss As String
        ss = ToolStripTextBox1.Text
        ' Matches names by prefix: typing Sm gives PName like 'Sm%' after escaping.
        VeldaBexViewDataSet.AdmitCr_Dr.DefaultView.RowFilter = "PName like '" + ClsFunctions.EscapeLike(ToolStripTextBox1.Text) + "%'"
        Exit Sub
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by admit ID ascending, 1 by name ascending and 2 by name descending; any
        ' other index leaves the order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(AdmitID, ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PatName, ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PatName, ListSortDirection.Descending)
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim ind As Object, LID As Integer
        Dim DRow As DataRow, Dr1 As DataRow
        ind = DataGridView1.CurrentRow.Index
        ' Column 6 of the current row is read as an Integer.
        LID = DataGridView1.Item(6, ind).Value
        ' Clearing first leaves exactly two rows for Receipt: a CR row carrying LID and a DR row
        ' carrying 3, with zeros in columns 4 and 5.
        Receipt.VeldaBexDataSet.TransactionDetails.Clear()
        DRow = Receipt.VeldaBexDataSet.TransactionDetails.NewRow
        DRow(2) = "CR"
        DRow(3) = LID
        DRow(4) = 0
        DRow(5) = 0
        Receipt.VeldaBexDataSet.TransactionDetails.Rows.Add(DRow)
        Dr1 = Receipt.VeldaBexDataSet.TransactionDetails.NewRow
        Dr1(2) = "DR"
        Dr1(3) = 3
        Dr1(4) = 0
        Dr1(5) = 0
        Receipt.VeldaBexDataSet.TransactionDetails.Rows.Add(Dr1)

        ' These values are set before Receipt is embedded and shown.
        G.UP = 2
        GAtr.FrmStatus = 0
        GAtr.VouType = "Receipt"
        Receipt.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(Receipt)
        Receipt.Show()
        Exit Sub
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Support opens modally and blocks this form until it is closed.
        Support.ShowDialog()

    End Sub
End Class
