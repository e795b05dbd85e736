''' <summary>
''' Lists medical records from the MedicalRecord table in a grid and lets the user filter, sort,
''' add, edit and delete them. Load fills the dataset, binds the grid with column auto-generation
''' off, and adds a date picker to the tool strip. The row count then decides whether the grid and
''' the Modify and Delete buttons are enabled, and the row-change handlers keep that in step. The
''' name, number and date filters all write the same DefaultView.RowFilter, so the latest one
''' replaces the previous one. New and edit check a flag on Pr, set G.FD (edit also sets G.od) and
''' open MRNEntry modally, while delete removes the row by key, writes it back through the table
''' adapter and refills.
''' </summary>
Public Class MRNList
    Dim G As New glob
    Dim Pr As New Permission
    Dim rind As Integer
    Dim a As Integer
    Dim sFunctions As New ClsFunctions
    Private WithEvents dtp As New DateTimePicker

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    Private Sub MRNList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form puts G.FD back to 0, the same value newentry sets.
        G.FD = 0
    End Sub

    Private Sub MRNList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MedicalRecordTableAdapter.Fill(Me.DS.MedicalRecord)

        ' Only the designer-defined columns are shown, and column 0 must hold the record key
        ' because editentry and delete read it.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.DS.MedicalRecord

        ' Wrapping the picker in a ToolStripControlHost puts it on the tool strip, and WithEvents
        ' lets dtp_ValueChanged receive its changes.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))

        ' Here a holds the row count only for asetup; editentry and delete later reuse it for a
        ' key value.
        a = Me.DataGridView1.Rows.Count
        asetup()

    End Sub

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

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim st As String
        st = ToolStripTextBox1.Text
        ' The typed text goes through ClsFunctions.EscapeLike before it is quoted, and the
        ' trailing % makes a prefix match, so "Jo" keeps "John" and "Joan".
        DS.MedicalRecord.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by MNR, index 1 by patient name ascending and index 2 by patient name
        ' descending; any other index leaves the order as it is.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(MNR, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Ascending)
        End If

        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace are let through, so typing cannot add
        ' letters to the number box.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        Dim prent As Long
        ' An empty box clears every filter, including one set by the name box or the date picker.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.MedicalRecord.DefaultView.RowFilter = Nothing
        Else
            ' If the text does not fit in a Long, for example twenty digits, the current filter
            ' stays in place.
            If Not Long.TryParse(ToolStripTextBox2.Text, prent) Then Exit Sub
            DS.MedicalRecord.DefaultView.RowFilter = "MNR =" & prent
        End If
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' Rows dated on or after the chosen day are kept, and .Date drops the picker's time of
        ' day.
        DS.MedicalRecord.DefaultView.RowFilter = "Date >= '" & dtp.Value.Date.ToString & "'"
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        editentry()
    End Sub


    Private Sub newentry()
        ' A Pr.A value of 0 blocks adding, just as Pr.E blocks editing and Pr.D blocks deleting.
        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub

        End If
        G.FD = 0
        MRNEntry.ShowDialog()

    End Sub

    Private Sub editentry()
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        ' The first cell of the current row supplies the key that is handed on through G.od.
        rind = DataGridView1.CurrentRow.Index
        a = DataGridView1.Item(0, rind).Value
        G.od = a
        MRNEntry.ShowDialog()
    End Sub
    Private Sub delete()

        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        Dim y
        ' The dialog has Yes and No buttons, a critical icon and No as the default, so pressing
        ' Enter does not delete.
        y = vbYesNo + vbCritical + vbDefaultButton2
        Dim vaa As Object
        vaa = MsgBox("Delete Record, YES, continue!!", y, "")
        If vaa = vbYes Then
            rind = DataGridView1.CurrentRow.Index

            a = DataGridView1.Item(0, rind).Value
            Dim dv As DataRow
            ' Rows.Find searches by the table's primary key, so the value in column 0 has to be
            ' that key.
            dv = DS.MedicalRecord.Rows.Find(a)
            dv.Delete()
            ' Until Update runs, the row is only marked deleted in the dataset and the database
            ' still has it.
            MedicalRecordTableAdapter.Update(DS.MedicalRecord)
            MsgBox("Record Succsesfully Deleted....")

        End If
    End Sub
    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Try
            delete()
        Catch ex As Exception
            ' Any exception from delete, including a failed Update, shows this message and reloads
            ' the table.
            MsgBox("Record Is Used in another process ... !")
            MedicalRecordTableAdapter.Fill(DS.MedicalRecord)
        End Try

        ' This reload runs on every path, so afterwards the grid matches the database.
        MedicalRecordTableAdapter.Fill(DS.MedicalRecord)
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' The same enable rule as asetup runs again whenever rows appear or the current cell
        ' moves.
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

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' Once a refill or a filter leaves the grid empty, editing and deleting are switched off.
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

End Class
