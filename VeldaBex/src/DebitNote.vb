''' <summary>
''' Enters and edits a double-entry voucher: a header kept in TransactionList's Transactions table
''' and a grid of debit and credit lines bound to TransactionDetails. Load picks a blank voucher or
''' an existing one from GAtr.FrmStatus and GAtr.TransactionID. Each rebinding with lines reruns
''' CheckTranMode and Compute, which total both sides, place the gap on the last grid row and keep
''' it in Diff. Save is refused while Diff is not zero; otherwise it writes the header first, then
''' the lines through SyncData, and resets with RefereshForm.
''' </summary>
Public Class DebitNote
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Dim sFunctions As New ClsFunctions
    ''' <summary>
    ''' Debit total minus credit total from the last Compute; btnSave_Click saves only when it is
    ''' exactly zero.
    ''' </summary>
    Dim Diff As Double
    ''' <summary>
    ''' Cheque number and date sent with the header; btnSave_Click sets both to empty strings when
    ''' PnlTranMode is hidden.
    ''' </summary>
    Dim ChkNo As String
    Dim ChkDate As String
    ''' <summary>
    ''' Ledger lists for the account combo: Dbs on DR lines, Cbs on CR lines.
    ''' </summary>
    Dim Dbs As BindingSource
    Dim Cbs As BindingSource
    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Ledgers must be filled first, because both filtered lists and CheckTranMode's Rows.Find
        ' read it.
        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)

        ' Each BindingSource gets its own DataView, so setting one filter does not change the
        ' other's rows.
        Dim dvd As New DataView(Me.VeldaBexDataSet.Ledgers)
        Dim dvc As New DataView(Me.VeldaBexDataSet.Ledgers)

        Dbs = New BindingSource
        Dbs = New BindingSource
        Dbs.DataSource = dvd
        ' DR lines may use any ledger whose LedGroupID is neither 1 nor 5; the Convert to string
        ' lets Like test the numeric column.
        Dbs.Filter = "Convert(LedGroupID, 'System.String') NOT Like '1' And Convert(LedGroupID, 'System.String') NOT Like '5'"
        Cbs = New BindingSource
        Cbs.DataSource = dvc
        ' CR lines leave out ledgers whose NatureID is 3 or 4.
        Cbs.Filter = "Convert(NatureID, 'System.String') NOT Like '3' And Convert(NatureID, 'System.String') NOT Like '4'"

        Dim I As Integer
        With TransactionList
            ' The shared transaction list is filled only when empty, so an edit can Find its
            ' header row in it.
            I = .VeldaBexDataSet.Transactions.Rows.Count
            If I = 0 Then
                .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End If
            ' FrmStatus 0 starts a new voucher; 1 loads the one GAtr.TransactionID names, reading
            ' header columns by position; any other value leaves the fields as they are.
            If GAtr.FrmStatus = 0 Then
                RefereshForm()
            ElseIf GAtr.FrmStatus = 1 Then
                Dim dRow As DataRow
                dRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                txtDocNo.Text = dRow(1).ToString
                dtTransDate.Value = CType(dRow(2), Date)
                GAtr.VouType = dRow(3).ToString
                txtAddress.Text = dRow(6).ToString
                ' A stored cheque number on the header shows the cheque panel.
                If dRow(4) IsNot DBNull.Value Then
                    PnlTranMode.Visible = True
                    txtChkNo.Text = dRow(4).ToString
                    txtChkDate.Text = dRow(5).ToString
                Else
                    PnlTranMode.Visible = False
                End If
                btnSave.Text = "Update"
                Me.TransactionDetailsTableAdapter.Fill(Me.VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
            End If
            ' New grid lines take the current TransactionID as their TransID through this default.
            Me.VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID
        End With

        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.VeldaBexDataSet.TransactionDetails
        ' The first two columns are hidden; the visible ones used below are 2 side, 3 ledger, 4
        ' debit, 5 credit.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False

    End Sub

    Private Sub RefereshForm()
        ' The generated ID only ties unsaved lines together. On Save it is replaced by the ID that
        ' InsertQuery returns. No lines are loaded for it: a bill saved since the transaction list
        ' was filled may already hold it.
        GAtr.TransactionID = TransactionList.VeldaBexDataSet.GenerateID("Transactions", "TransID")
        Me.VeldaBexDataSet.TransactionDetails.Clear()
        Diff = 0
        PnlTranMode.Visible = False
        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"
        ' Fills txtDocNo from document counter 13; Dh.Update(13) runs on that same counter after a
        ' successful Save.
        Dh.setGenerator(txtDocNo, 13, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"
    End Sub

    Private Sub Transaction_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The editing control is reused between cells, so the key filter is attached for the debit
        ' column and removed elsewhere, or it would carry into other columns.
        Select Case DataGridView1.CurrentCell.ColumnIndex()
            Case 4
                AddHandler e.Control.KeyPress, AddressOf CheckCell
            Case Else
                RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End Select
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' The first line is always a debit, and its side cell is locked.
        If e.RowIndex = 0 Then
            DataGridView1(2, 0).Value = "DR"
            DataGridView1(2, 0).ReadOnly = True
        End If
    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' The combo's list is set again each time editing starts, from the line's side; a side
        ' that is neither DR nor CR keeps the previous list.
        If e.ColumnIndex = 3 Then
            Dim cel As DataGridViewComboBoxCell
            cel = CType(DataGridView1(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If DataGridView1(2, e.RowIndex).Value = "DR" Then
                cel.DataSource = Dbs
            ElseIf DataGridView1(2, e.RowIndex).Value = "CR" Then
                cel.DataSource = Cbs
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim rowindex As Integer
        rowindex = CType(e.RowIndex, Integer)
        ' Until a side is chosen, ledger and both amounts stay locked. Once it is chosen, the
        ' other side's amount column is locked and a Tab skips past it: column 4 on a CR line,
        ' column 5 on a DR line.
        If DataGridView1(2, rowindex).Value IsNot DBNull.Value Then
            Select Case e.ColumnIndex
                Case 3
                    DataGridView1(3, rowindex).ReadOnly = False
                Case 4
                    If DataGridView1(2, rowindex).Value = "CR" Then
                        DataGridView1(4, rowindex).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(4, rowindex).ReadOnly = False
                    End If
                Case 5
                    If DataGridView1(2, rowindex).Value = "DR" Then
                        DataGridView1(5, rowindex).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(5, rowindex).ReadOnly = False
                    End If
            End Select
        Else
            DataGridView1(3, rowindex).ReadOnly = True
            DataGridView1(4, rowindex).ReadOnly = True
            DataGridView1(5, rowindex).ReadOnly = True
        End If
    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' An empty table is skipped: there is nothing to total.
        If Me.VeldaBexDataSet.TransactionDetails.Rows.Count <> 0 Then
            CheckTranMode()
            Compute()
        End If
    End Sub

    Private Sub Compute()
        Dim dt As DataTable = Me.VeldaBexDataSet.TransactionDetails
        ' Both sums are shown with two decimals, and Diff is then taken from those texts by
        ' implicit conversion.
        Me.txtDebit.Text = Format(CDbl(dt.Compute("Sum(DR)", " ")), "F")
        Me.txtCredit.Text = Format(CDbl(dt.Compute("Sum(CR)", " ")), "F")
        Diff = txtDebit.Text - txtCredit.Text
        Dim Index As Integer
        Index = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(Index).DataBoundItem Is Nothing Then Exit Sub
        ' The last row gets whatever balances the voucher. Debits 500 and credits 300 give Diff
        ' 200, so the row becomes CR with credit 200 and a locked debit of 0. Debits 300 and
        ' credits 500 make it DR with debit 200. Diff 0 leaves the row untouched.
        If Diff > 0 Then
            DataGridView1(2, Index).Value = "CR"
            DataGridView1(4, Index).Value = 0
            DataGridView1(4, Index).ReadOnly = True
            DataGridView1(5, Index).Value = Diff
        End If
        If Diff < 0 Then
            DataGridView1(2, Index).Value = "DR"
            DataGridView1(5, Index).Value = 0
            DataGridView1(5, Index).ReadOnly = True
            DataGridView1(4, Index).Value = Math.Abs(Diff)
        End If
    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, the decimal point and control keys such as Backspace pass through; any other key
        ' is swallowed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckTranMode()
        Dim dRow As DataRow
        Dim index As Integer
        Dim lRow As DataRow
        ' Column 3 of a line is its ledger key. The panel ends visible if any line's ledger holds
        ' 1 in column 5, and the loop stops at the first such line. An empty table leaves the
        ' panel as it was.
        For Each dRow In Me.VeldaBexDataSet.TransactionDetails
            index = CInt(dRow(3))
            lRow = Me.VeldaBexDataSet.Ledgers.Rows.Find(index)
            If lRow(5) = 1 Then
                PnlTranMode.Visible = True
                Exit Sub
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim strSave As String
        If Diff <> 0 Then
            Dim Msg As Object = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", MsgBoxStyle.Critical, "")
            DataGridView1.Focus()
            Exit Sub
        Else
            strSave = btnSave.Text
            Dim dRow As DataRow
            With TransactionList
                ' Cheque values are taken only while the panel shows.
                If PnlTranMode.Visible = True Then
                    ChkNo = txtChkNo.Text
                    ChkDate = txtChkDate.Text
                ElseIf PnlTranMode.Visible = False Then
                    ChkNo = String.Empty
                    ChkDate = String.Empty
                End If
                Select Case strSave
                    Case "Save"
                        ' InsertQuery returns the header's new ID. It replaces the generated ID
                        ' and is written into column 1 of each line before the lines are sent.
                        GAtr.TransactionID = Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))
                        For Each dRow In Me.VeldaBexDataSet.TransactionDetails
                            dRow(1) = GAtr.TransactionID
                        Next
                        If Not SyncData() Then
                            ' The header goes with the lines already written (ON DELETE CASCADE), and
                            ' those lines are new again, so the next Save posts the voucher once.
                            ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                            For Each dRow In Me.VeldaBexDataSet.TransactionDetails
                                If dRow.RowState = DataRowState.Unchanged Then dRow.SetAdded()
                            Next
                            Exit Sub
                        End If
                        ' The document counter advances only after the header and all its lines
                        ' are saved.
                        Dh.Update(13)
                    Case "Update"
                        Dim r As DataRow
                        r = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                        ' The header is rewritten before the lines. If SyncData then fails, the
                        ' header change stays and the form is kept for another try.
                        .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                        If Not SyncData() Then Exit Sub
                        .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
                End Select
                ' After either path the list is refilled and the form resets to a blank new
                ' voucher, so an Update also ends in Save mode.
                TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
                RefereshForm()
            End With
        End If
    End Sub

    Private Function SyncData() As Boolean
        ' Status 0 is passed to Synchronize, and the returned error dictionary is not read, so
        ' only a thrown exception makes this return False.
        Dim curentStatuses As Integer = 0
        Dim syncErrors As IDictionary
        Try
            ' Errors are shown and return False, so the caller keeps the form as it is.
            syncErrors = TransactionDetailsTableAdapter.Synchronize(Me.VeldaBexDataSet.TransactionDetails, curentStatuses)
        Catch exceptionDetails As Exception
            MsgBox(exceptionDetails.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub txtChkDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtChkNo.ReadOnly = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing raises FormClosed, which disposes the form.
        Me.Close()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

    End Sub
End Class
