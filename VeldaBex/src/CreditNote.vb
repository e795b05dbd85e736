''' <summary>
''' Edits a credit-note voucher: a header row in TransactionList's Transactions table plus debit and
''' credit lines in this form's TransactionDetails table, shown in DataGridView1. Load picks a new
''' voucher (FrmStatus 0) or an existing one (FrmStatus 1), then binds the grid. Grid events keep
''' the first line a CR, pick ledger choices by side and unlock only the amount column matching the
''' side. After each binding pass, Compute totals both sides and puts the balancing amount on the
''' last row, and Save is refused while Diff is nonzero. Saving writes the header, stamps its ID on
''' the lines, synchronizes them, refills the list and resets the form.
''' </summary>
Public Class CreditNote
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Dim sFunctions As New ClsFunctions
    ''' <summary>
    ''' Debit total minus credit total from the last Compute; btnSave_Click goes ahead only when it
    ''' is zero.
    ''' </summary>
    Dim Diff As Double
    ''' <summary>
    ''' Cheque values sent with the header; empty strings when the cheque panel is hidden.
    ''' </summary>
    Dim ChkNo As String
    Dim ChkDate As String
    ''' <summary>
    ''' Dbs lists ledgers for DR lines and Cbs for CR lines; each filters its own view of the same
    ''' Ledgers table, so the two filters do not interfere.
    ''' </summary>
    Dim Dbs, Cbs As BindingSource

    Private Sub Transaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LedgersTableAdapter.Fill(VeldaBexDataSet.Ledgers)
        Dim dvrefDebit As New DataView(VeldaBexDataSet.Ledgers)
        Dim dvrefCredit As New DataView(VeldaBexDataSet.Ledgers)

        Dbs = New BindingSource
        Dbs.DataSource = dvrefDebit
        ' Converting LedGroupID to a string lets Like compare it with text; DR lines leave out
        ' groups 1 and 5.
        Dbs.Filter = "Convert(LedGroupID, 'System.String') NOT Like '1' And Convert(LedGroupID, 'System.String') NOT Like '5'"

        Cbs = New BindingSource
        Cbs.DataSource = dvrefCredit
        ' CR lines leave out ledgers whose NatureID is 3 or 4.
        Cbs.Filter = "Convert(NatureID, 'System.String') NOT Like '3' And Convert(NatureID, 'System.String') NOT Like '4'"
        Dim rwCnt As Integer
        With TransactionList
            rwCnt = .VeldaBexDataSet.Transactions.Rows.Count
            ' The shared Transactions table is filled only if the list form has not loaded it yet;
            ' the Find below needs its rows.
            If rwCnt = 0 Then
                .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End If
        End With
        If GAtr.FrmStatus = 0 Then
            RefereshForm()
        ElseIf GAtr.FrmStatus = 1 Then
            ' Header fields are read by column index: 1 document number, 2 date, 3 voucher type, 4
            ' cheque number, 5 cheque date, 6 address.
            Dim drow As DataRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
            txtDocNo.Text = drow(1).ToString
            dtTransDate.Value = drow(2)
            GAtr.VouType = drow(3).ToString
            txtAddress.Text = drow(6).ToString
            ' A non-null cheque number shows the cheque panel with its stored values.
            If drow(4) IsNot DBNull.Value Then
                PnlTranMode.Visible = True
                txtChkNo.Text = drow(4).ToString
                txtChkDate.Text = drow(5).ToString
            Else
                PnlTranMode.Visible = False
            End If
            ' The button text doubles as the mode that btnSave_Click switches on.
            btnSave.Text = "Update"
            TransactionDetailsTableAdapter.Fill(VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
        End If
        ' New grid lines take the current TransID. For a new voucher this is the generated ID,
        ' which Save replaces with the ID the insert returns.
        VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID
        With DataGridView1
            .AutoGenerateColumns = False
            .DataSource = VeldaBexDataSet.TransactionDetails
            .Columns(0).Visible = False
            ' Column 1 holds the TransID that Save stamps on each line; column 0 is hidden as
            ' well.
            .Columns(1).Visible = False
        End With
    End Sub

    Private Sub RefereshForm()
        ' The previous voucher's lines are dropped. None are loaded for the generated ID: a bill
        ' saved since the transaction list was filled may already hold it.
        GAtr.TransactionID = TransactionList.VeldaBexDataSet.GenerateID("Transactions", "TransID")
        VeldaBexDataSet.TransactionDetails.Clear()
        Diff = 0
        PnlTranMode.Visible = False
        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"
        ' The 12 here matches the Dh.Update(12) that runs after a successful insert.
        Dh.setGenerator(txtDocNo, 12, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"
    End Sub

    Private Sub Transaction_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Cancelling suppresses the grid's default error dialog for bad cell values.
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        With DataGridView1
            ' The grid reuses editing controls between cells, so the digit filter is attached
            ' while column 4 is edited and detached for other columns.
            If .CurrentCell.ColumnIndex = 4 Then
                AddHandler e.Control.KeyPress, AddressOf CheckCell
            Else
                RemoveHandler e.Control.KeyPress, AddressOf CheckCell
            End If
        End With
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        With DataGridView1
            ' Each time row 0 is entered, its side is set to CR and locked.
            If e.RowIndex = 0 Then
                .Item(2, 0).Value = "CR"
                .Item(2, 0).ReadOnly = True
            End If
        End With
    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        Dim cmbCell As DataGridViewComboBoxCell
        ' Column 3 is the ledger combo; its list is chosen from the row's side in column 2 each
        ' time editing starts.
        If e.ColumnIndex = 3 Then
            cmbCell = CType(DataGridView1(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If DataGridView1(2, e.RowIndex).Value = "DR" Then
                cmbCell.DataSource = Dbs
            ElseIf DataGridView1(2, e.RowIndex).Value = "CR" Then
                cmbCell.DataSource = Cbs
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim rw As Integer = e.RowIndex
        With DataGridView1
            ' Until a side is chosen in column 2, the ledger and both amounts stay locked.
            If .Item(2, rw).Value IsNot DBNull.Value Then
                Select Case e.ColumnIndex
                    Case 3
                        .Item(3, rw).ReadOnly = False
                    Case 4
                        ' A CR line takes no debit, so column 4 is locked and Tab moves on to
                        ' column 5; a DR line mirrors this for column 5.
                        If .Item(2, rw).Value = "CR" Then
                            .Item(4, rw).ReadOnly = True
                            SendKeys.Send("{Tab}")
                        Else
                            .Item(4, rw).ReadOnly = False
                        End If
                    Case 5
                        If .Item(2, rw).Value = "DR" Then
                            .Item(5, rw).ReadOnly = True
                            SendKeys.Send("{Tab}")
                        Else
                            .Item(5, rw).ReadOnly = False
                        End If
                End Select
            Else
                .Item(3, rw).ReadOnly = True
                .Item(4, rw).ReadOnly = True
                .Item(5, rw).ReadOnly = True
            End If
        End With
    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' Runs only when lines exist, since Compute and CheckTranMode both work on the rows.
        If VeldaBexDataSet.TransactionDetails.Rows.Count <> 0 Then
            Call CheckTranMode()
            Call Compute()
        End If
    End Sub

    Private Sub Compute()
        With VeldaBexDataSet.TransactionDetails
            ' A blank filter sums the column over all rows, and "F" formats to two decimals, e.g.
            ' 150 becomes 150.00.
            txtDebit.Text = Format(CDbl(.Compute("Sum(DR)", " ")), "F")
            txtCredit.Text = Format(CDbl(.Compute("Sum(CR)", " ")), "F")
        End With
        Dim rwCnt As Integer
        ' Diff is taken from the formatted text, so it matches the totals the user sees.
        Diff = CDbl(txtDebit.Text) - CDbl(txtCredit.Text)
        ' The grid's last row is the new-entry row, which receives the balancing amount.
        rwCnt = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(rwCnt).DataBoundItem Is Nothing Then Exit Sub
        ' Debits exceed credits. E.g. DR 150.00 and CR 100.00 give Diff 50, so the last row
        ' becomes CR 50 with its DR cell set to 0 and locked.
        If Diff > 0 Then
            DataGridView1(2, rwCnt).Value = "CR"
            DataGridView1(4, rwCnt).Value = 0
            DataGridView1(4, rwCnt).ReadOnly = True
            DataGridView1(5, rwCnt).Value = Diff
        End If
        ' Credits exceed debits. E.g. Diff -20 makes the last row DR with 20 in column 4.
        If Diff < 0 Then
            DataGridView1(2, rwCnt).Value = "DR"
            DataGridView1(5, rwCnt).Value = 0
            DataGridView1(5, rwCnt).ReadOnly = True
            DataGridView1(4, rwCnt).Value = Math.Abs(Diff)
        End If
    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Lets through digits, the decimal point and control keys such as Backspace; any other key
        ' is swallowed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckTranMode()
        ' The panel ends up visible if any line's ledger has 1 in its column 5. The loop stops at
        ' the first such line, so a later line cannot hide the panel again.
        For Each detRow As DataRow In VeldaBexDataSet.TransactionDetails
            ' Column 3 of a line is its ledger ID, looked up by the Ledgers primary key.
            Dim LedgerID As Integer = detRow(3)
            Dim DR1 As DataRow = VeldaBexDataSet.Ledgers.Rows.Find(LedgerID)
            If DR1(5) = 1 Then
                PnlTranMode.Visible = True
                Exit For
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' An unbalanced voucher is rejected and focus returns to the grid; the message box reply
        ' is not used.
        If Diff <> 0 Then
            Dim tp As Object = MsgBoxStyle.Critical
            Dim ans As Object = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", tp, "")
            DataGridView1.Focus()
            Exit Sub
        End If
        Dim btnSaveTxt As String = btnSave.Text
        With TransactionList
            ' Cheque values are sent only while the cheque panel is shown.
            If PnlTranMode.Visible = True Then
                ChkNo = txtChkNo.Text
                ChkDate = txtChkDate.Text
            ElseIf PnlTranMode.Visible = False Then
                ChkNo = String.Empty
                ChkDate = String.Empty
            End If
            Select Case btnSaveTxt
                Case "Save"
                    ' InsertQuery returns the new header's ID, which replaces the generated ID on
                    ' every line before the lines are synchronized.
                    GAtr.TransactionID = Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))
                    For Each row As DataRow In VeldaBexDataSet.TransactionDetails
                        row(1) = GAtr.TransactionID
                    Next
                    If Not SyncData() Then
                        ' The header goes with the lines already written (ON DELETE CASCADE), and
                        ' those lines are new again, so the next Save posts the voucher once.
                        ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                        For Each row As DataRow In VeldaBexDataSet.TransactionDetails
                            If row.RowState = DataRowState.Unchanged Then row.SetAdded()
                        Next
                        Exit Sub
                    End If
                    ' The document-number generator advances only after both the header and its
                    ' lines are written.
                    Dh.Update(12)
                Case "Update"
                    Dim RowCur As DataRow = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                    .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                    ' If the sync fails, the form stays in Update mode with its lines, so pressing
                    ' Update again resends both the header and the lines.
                    If Not SyncData() Then Exit Sub
                    .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End Select
        End With
        ' Refreshing the list form's table shows the new or changed header there before the form
        ' resets for a new voucher.
        TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
        Call RefereshForm()
    End Sub

    Private Function SyncData() As Boolean
        ' Passed to Synchronize; its value afterwards is not read.
        Dim sCname As Integer = 0
        Try
            ' On an error the lines stay on the form, and the caller neither reloads nor resets it.
            Dim changes As IDictionary = TransactionDetailsTableAdapter.Synchronize(VeldaBexDataSet.TransactionDetails, sCname)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub txtChkDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Changing the cheque date unlocks the cheque number.
        txtChkNo.ReadOnly = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing raises FormClosed, which disposes the form.
        Call Me.Close()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
    End Sub


End Class
