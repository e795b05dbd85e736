''' <summary>
''' Edits a voucher made of a header (document number, date, voucher type, cheque number and date,
''' address) and a grid of detail lines, each marked CR or DR against a ledger. On load the form
''' either starts a new voucher under a generated ID or, for an existing transaction ID, copies the
''' header from TransactionList's Transactions table and loads that voucher's lines. As lines bind,
''' Compute totals the DR and CR columns, keeps the difference in Diff and writes the balancing
''' amount into the last grid row, while CheckTranMode shows the cheque panel when a line's ledger
''' calls for it. Saving is refused while Diff is nonzero. Save inserts the header and then writes
''' the lines through SyncData, Update rewrites both, and a successful save refreshes the list and
''' resets the form.
''' </summary>
Public Class Receipt
    Private G As New glob
    Private st As String
    Private GAtr As New GlobAttributes
    Private Dh As New DocHandler
    Private sFunctions As New ClsFunctions
    ''' <summary>
    ''' Debit total minus credit total from the last Compute; btnSave_Click refuses to save unless
    ''' it is exactly 0.
    ''' </summary>
    Private Diff As Double
    ''' <summary>
    ''' Cheque values passed to the header insert or update; they are empty strings when the cheque
    ''' panel is hidden.
    ''' </summary>
    Private ChkNo As String
    Private ChkDate As String
    ''' <summary>
    ''' Ledgers view offered to CR lines in CellBeginEdit, while DR lines choose from BndSrcLedger.
    ''' </summary>
    Private bs As BindingSource

    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        Dim dv As New DataView(VeldaBexDataSet.Ledgers)

        bs = New BindingSource
        bs.DataSource = dv
        ' LIKE without wildcards compares whole strings, so only group IDs that are exactly 1 or 5
        ' are dropped; a group ID of 15 stays.
        bs.Filter = "Convert(LedGroupID, 'System.String') NOT Like '1' And Convert(LedGroupID, 'System.String') NOT Like '5'"

        With TransactionList
            Dim rws As Integer = .VeldaBexDataSet.Transactions.Rows.Count
            ' The list's Transactions table is filled only when it is empty, because the edit
            ' branch below looks up the header row in it with Rows.Find.
            If rws = 0 Then
                .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End If
        End With

        ' Status 0 starts a new voucher and status 1 loads an existing one; any other value runs
        ' neither branch.
        If GAtr.FrmStatus = 0 Then
            RefereshForm()
        ElseIf GAtr.FrmStatus = 1 Then
            Dim row As DataRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
            txtDocNo.Text = row.Item(1).ToString
            dtTransDate.Value = CDate(row(2))
            GAtr.VouType = row.Item(3).ToString
            txtAddress.Text = row.Item(6).ToString
            ' A non-null cheque number in column 4 marks a cheque voucher, so the panel is shown
            ' with its number and date.
            If row.Item(4) IsNot DBNull.Value Then
                PnlTranMode.Visible = True
                txtChkNo.Text = row.Item(4).ToString
                txtChkDate.Text = row.Item(5).ToString
            Else
                PnlTranMode.Visible = False
            End If
            btnSave.Text = "Update"
            TransactionDetailsTableAdapter.Fill(VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
        End If
        ' New lines take the current ID as their TransID; for a new voucher this is the generated
        ' ID, which Save overwrites with the ID returned by the insert.
        VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID

        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = VeldaBexDataSet.TransactionDetails
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False

    End Sub
    Private Sub RefereshForm()
        With TransactionList
            GAtr.TransactionID = .VeldaBexDataSet.GenerateID("Transactions", "TransID")
        End With
        If G.UP = 0 Then
            ' The previous voucher's lines are cleared. None are loaded for the generated ID: a
            ' bill saved since the transaction list was filled may already hold it.
            VeldaBexDataSet.TransactionDetails.Clear()
        ElseIf G.UP = 1 Then
            ' st records which summary view Transaction_FormClosed must refill; for G.UP values
            ' other than 0 the detail lines are left in place.
            st = "FRMOPD"
        Else
            st = "FRMADMT"
        End If
        Diff = 0
        PnlTranMode.Visible = False
        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"
        ' Uses the same 10 that Dh.Update(10) takes after a successful save.
        Dh.setGenerator(txtDocNo, 10, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"
    End Sub
    ''' <summary>
    ''' G.UP is reset so the next opening starts in plain mode, and the view named by st is refilled
    ''' to show the changes before the form disposes itself.
    ''' </summary>
    Private Sub Transaction_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.UP = 0
        If st = "FRMOPD" Then
            OPDCrdr.OPD_Cr_DrTableAdapter.Fill(OPDCrdr.VeldaBexViewDataSet.OPD_Cr_Dr)
        End If
        If st = "FRMADMT" Then
            AdmitCrdr.AdmitCr_DrTableAdapter.Fill(AdmitCrdr.VeldaBexViewDataSet.AdmitCr_Dr)
        End If
        Me.Dispose()
    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling the event keeps the grid from showing its default error dialog for values that
        ' fail to convert.
        e.Cancel = True
    End Sub
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The grid reuses its editing control across cells, so the digit filter is attached for
        ' column 4 and removed for other columns.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End If
    End Sub
    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' The first line is always a CR line, and its side cannot be changed.
        If e.RowIndex = 0 Then
            DataGridView1.Item(2, 0).Value = "CR"
            DataGridView1.Item(2, 0).ReadOnly = True
        End If
    End Sub
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' The ledger list depends on the line's side: CR lines get bs and DR lines get
        ' BndSrcLedger; a row with neither value keeps its current list.
        If e.ColumnIndex = 3 Then
            Dim cell As DataGridViewComboBoxCell = DirectCast(DataGridView1.Item(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If DataGridView1.Item(2, e.RowIndex).Value = "CR" Then
                cell.DataSource = bs
            ElseIf DataGridView1.Item(2, e.RowIndex).Value = "DR" Then
                cell.DataSource = BndSrcLedger
            End If
        End If
    End Sub
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim ind As Integer = e.RowIndex
        ' Until a side is chosen, the ledger cell and both amount cells stay locked. Once a side
        ' is set, the opposite amount cell is locked and skipped with a Tab, so a CR line takes
        ' only a CR amount.
        If DataGridView1.Item(2, ind).Value IsNot DBNull.Value Then
            Select Case e.ColumnIndex
                Case 3 'ledgerdd
                    DataGridView1.Item(3, ind).ReadOnly = False
                Case 4 'dr
                    If DataGridView1.Item(2, ind).Value = "CR" Then
                        DataGridView1.Item(4, ind).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1.Item(4, ind).ReadOnly = False
                    End If
                Case 5 'cr
                    If DataGridView1.Item(2, ind).Value = "DR" Then
                        DataGridView1.Item(5, ind).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1.Item(5, ind).ReadOnly = False
                    End If
            End Select
        Else
            DataGridView1.Item(3, ind).ReadOnly = True
            DataGridView1.Item(4, ind).ReadOnly = True
            DataGridView1.Item(5, ind).ReadOnly = True
        End If
    End Sub
    Private Sub DataGridView1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' Rows.Count is used as a Boolean, so any nonzero count runs the cheque check and the
        ' totals.
        If VeldaBexDataSet.TransactionDetails.Rows.Count Then
            CheckTranMode()
            Compute()
        End If
    End Sub
    ''' <summary>
    ''' Sums with DataTable.Compute and formats with "F" to two decimals, and Diff is taken from
    ''' those rounded strings. For example, DR 500 and CR 300 give Diff 200, so the last row becomes
    ''' a CR line of 200 with its DR cell set to 0 and locked. A Diff of 0 leaves the last row
    ''' alone.
    ''' </summary>
    Private Sub Compute()
        Const Sq As String = " "
        Dim dt As DataTable = VeldaBexDataSet.TransactionDetails
        txtDebit.Text = Format(CDbl(dt.Compute("Sum(DR)", Sq)), "F")
        txtCredit.Text = Format(CDbl(dt.Compute("Sum(CR)", Sq)), "F")
        Diff = CDbl(txtDebit.Text) - CDbl(txtCredit.Text)
        Dim ind As Integer = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(ind).DataBoundItem Is Nothing Then Exit Sub
        If Diff > 0 Then
            DataGridView1.Item(2, ind).Value = "CR"
            DataGridView1.Item(4, ind).Value = 0
            DataGridView1.Item(4, ind).ReadOnly = True
            DataGridView1.Item(5, ind).Value = Diff
        End If
        If Diff < 0 Then
            DataGridView1.Item(2, ind).Value = "DR"
            DataGridView1.Item(5, ind).Value = 0
            DataGridView1.Item(5, ind).ReadOnly = True
            DataGridView1.Item(4, ind).Value = Math.Abs(Diff)
        End If
    End Sub
    Private Sub CheckCell(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, '.' and control keys such as Backspace pass; any other key is swallowed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Scans the lines in order and looks up each line's ledger (column 3) in Ledgers. The first
    ''' ledger with 1 in column 5 shows the panel and stops the scan; if none has it, the panel ends
    ''' hidden.
    ''' </summary>
    Private Sub CheckTranMode()
        For Each rows As DataRow In VeldaBexDataSet.TransactionDetails
            Dim PIdx As Integer = CInt(rows(3))
            Dim pkeyRow As DataRow = VeldaBexDataSet.Ledgers.Rows.Find(PIdx)
            If pkeyRow(5) = 1 Then
                PnlTranMode.Visible = True
                Exit Sub
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' An unbalanced voucher is never saved: the message only warns, and focus returns to the
        ' grid.
        If Diff <> 0 Then
            Dim critical = MsgBoxStyle.Critical
            Dim Ans = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", CInt(critical), "")
            DataGridView1.Focus()
            Exit Sub
        End If
        ' The button caption picks the path: RefereshForm sets "Save" and loading an existing
        ' voucher sets "Update".
        Dim saveMode As String = btnSave.Text
        Dim row, Row01 As DataRow
        Dim Idx As Integer
        With TransactionList
            If PnlTranMode.Visible = True Then
                ChkNo = txtChkNo.Text
                ChkDate = txtChkDate.Text
            ElseIf PnlTranMode.Visible = False Then
                ChkNo = String.Empty
                ChkDate = String.Empty
            End If
            Select Case saveMode
                Case "Save"
                    ' The insert's return value becomes the new header ID and is written into each
                    ' line's column 1 before the lines are synchronized.
                    GAtr.TransactionID = Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))
                    For Each row01 In VeldaBexDataSet.TransactionDetails
                        row01.Item(1) = GAtr.TransactionID
                    Next
                    If Not SyncData() Then
                        ' The header goes with the lines already written (ON DELETE CASCADE), and
                        ' those lines are new again, so the next Save posts the voucher once.
                        ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                        For Each row01 In VeldaBexDataSet.TransactionDetails
                            If row01.RowState = DataRowState.Unchanged Then row01.SetAdded()
                        Next
                        Exit Sub
                    End If
                    ' Runs only after the lines are written, so a failed sync leaves the generator
                    ' as it was.
                    Dh.Update(10) 'Set Generator for TransactionsTable
                Case "Update"
                    row = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                    ' This passes the cheque values set above, empty when the panel is hidden.
                    .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                    If Not SyncData() Then Exit Sub
                    .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End Select
        End With
        ' Both paths end here: the list is refilled, G.UP is cleared and the form is reset for a
        ' new voucher; a failed sync has already exited and kept the voucher as entered.
        TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
        G.UP = 0
        RefereshForm()
    End Sub
    Private Function SyncData() As Boolean
        Dim ProjID As Integer = 0
        ' A failure here is shown and returns False, and the form keeps its lines.
        Try
            Dim result = TransactionDetailsTableAdapter.Synchronize(VeldaBexDataSet.TransactionDetails, ProjID)
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function
    Private Sub txtChkDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Changing the cheque date unlocks the cheque number; this handler has no Handles clause.
        txtChkNo.ReadOnly = False
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing raises Transaction_FormClosed, which refills the summary view and disposes the
        ' form.
        Me.Close()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

    End Sub

End Class
