' Windows Forms screen that creates or edits a payment voucher: a header row in Transactions plus
' debit and credit lines in TransactionDetails, which are edited in a grid. Load chooses new or
' edit mode from GAtr.FrmStatus and reads headers from the TransactionList form's dataset. Grid
' events constrain each line: its DR/CR type decides which amount column is editable and which
' ledger list the combo shows. Compute keeps the totals and fills in a balancing amount, storing
' the imbalance in Diff, which btnSave_Click checks before it writes the header and then
' synchronizes the lines.
Imports System.Data.SqlClient
Public Class Payment
    Dim GAtr As GlobAttributes = New GlobAttributes
    Dim Dh As New DocHandler
    Dim sFunctions As ClsFunctions = New ClsFunctions

    ''' <summary>
    ''' Diff is debit total minus credit total as set by Compute and zeroed by RefereshForm; Save
    ''' refuses any non-zero value. ChkNo and ChkDate carry the cheque values into the queries, and
    ''' bs is the filtered ledger view for DR lines.
    ''' </summary>
    Dim Diff As Double, ChkNo As String, ChkDate As String, bs As BindingSource

    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        Dim dv As DataView = New DataView(Me.VeldaBexDataSet.Ledgers)

        bs = New BindingSource
        bs.DataSource = dv
        ' Like without wildcards compares whole strings, so only ledgers whose group ID is exactly
        ' 1 or 5 are hidden, while an ID such as 15 stays; the conversion to string is what lets
        ' Like apply.
        bs.Filter = "Convert(LedGroupID, 'System.String') NOT Like '1' And Convert(LedGroupID, 'System.String') NOT Like '5'"


        ' The list form's header table is filled only when empty, because edit mode finds the
        ' header in it and RefereshForm generates the next ID from it.
        Dim PkCount As Integer = TransactionList.VeldaBexDataSet.Transactions.Rows.Count
        If PkCount = 0 Then
            TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
        End If

        If GAtr.FrmStatus = 0 Then
            RefereshForm()
        ElseIf GAtr.FrmStatus = 1 Then
            ' Find searches by primary key; the columns are then read by position in the same
            ' order InsertQuery takes them: document number, date, voucher type, cheque number,
            ' cheque date, address.
            Dim rowIndex As DataRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
            txtDocNo.Text = rowIndex(1).ToString
            dtTransDate.Value = rowIndex(2)
            GAtr.VouType = rowIndex(3).ToString
            txtAddress.Text = rowIndex(6).ToString

            ' A null cheque number marks a voucher saved with the cheque panel hidden.
            If rowIndex(4) IsNot DBNull.Value Then
                PnlTranMode.Visible = True
                txtChkNo.Text = rowIndex(4).ToString
                txtChkDate.Text = rowIndex(5).ToString
            Else
                PnlTranMode.Visible = False
            End If

            btnSave.Text = "Update"
            TransactionDetailsTableAdapter.Fill(Me.VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)

        End If

        ' Set after both branches so that grid rows added later take the generated or edited
        ' voucher's ID.
        Me.VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID

        DataGridView1.AutoGenerateColumns = False
        ' Binding raises DataBindingComplete, which for an edited voucher runs CheckTranMode and
        ' Compute so its totals and cheque panel show at once.
        DataGridView1.DataSource = Me.VeldaBexDataSet.TransactionDetails
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False

    End Sub

    Private Sub RefereshForm()
        ' A fresh ID is generated and the grid is emptied. No lines are loaded for that ID: a bill
        ' saved since the transaction list was filled may already hold it.
        GAtr.TransactionID = TransactionList.VeldaBexDataSet.GenerateID("Transactions", "TransID")
        Me.VeldaBexDataSet.TransactionDetails.Clear()
        Diff = 0
        PnlTranMode.Visible = False
        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"
        Dh.setGenerator(txtDocNo, 9, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"
    End Sub


    Private Sub Transaction_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The editing control can be reused across cells, so the key filter is attached only while
        ' column 4 is edited and detached for other columns.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End If
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' The first line is always a debit: its type is set and locked whenever row 0 is entered.
        If e.RowIndex = 0 Then
            DataGridView1(2, 0).Value = "DR"
            DataGridView1(2, 0).ReadOnly = True
        End If
    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.ColumnIndex = 3 Then
            ' The combo's list depends on the line's type: DR uses the filtered view bs, CR uses
            ' BndSrcLedger, and with no type the source is left as it was.
            Dim cb As DataGridViewComboBoxCell = CType(DataGridView1(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If DataGridView1(2, e.RowIndex).Value = "DR" Then
                cb.DataSource = bs
            ElseIf DataGridView1(2, e.RowIndex).Value = "CR" Then
                cb.DataSource = BndSrcLedger
            End If

        End If

    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim R As Integer = e.RowIndex
        ' Until a line has a type, the ledger and both amounts stay locked; once it has one, only
        ' the amount column matching that type can be edited.
        If DataGridView1(2, R).Value IsNot System.DBNull.Value Then
            Select Case e.ColumnIndex
                Case 3
                    DataGridView1(3, R).ReadOnly = False
                Case 4
                    If DataGridView1(2, R).Value = "CR" Then
                        DataGridView1(4, R).ReadOnly = True
                        ' SendKeys moves the cursor past the locked column, so a CR line skips the
                        ' debit amount and a DR line skips the credit amount.
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(4, R).ReadOnly = False
                    End If
                Case 5
                    If DataGridView1(2, R).Value = "DR" Then
                        DataGridView1(5, R).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(5, R).ReadOnly = False
                    End If
            End Select
        Else
            DataGridView1(3, R).ReadOnly = True
            DataGridView1(4, R).ReadOnly = True
            DataGridView1(5, R).ReadOnly = True
        End If

    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        If Me.VeldaBexDataSet.TransactionDetails.Rows.Count <> 0 Then
            CheckTranMode()
            Compute()
        End If
    End Sub

    Private Sub Compute()
        Dim dt As DataTable = Me.VeldaBexDataSet.TransactionDetails
        ' Compute sums each column over the table, and "F" formats the sum with two decimals; Diff
        ' is then taken from those texts, so debits 500.00 and credits 200.00 give 300.
        txtDebit.Text = Format(CDbl(dt.Compute("Sum(DR)", " ")), "F")
        txtCredit.Text = Format(CDbl(dt.Compute("Sum(CR)", " ")), "F")
        Diff = txtDebit.Text - txtCredit.Text
        Dim R As Integer = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(R).DataBoundItem Is Nothing Then Exit Sub
        ' A positive Diff turns the last row into a CR line whose credit is 300 in the example
        ' above, which balances the voucher; a negative Diff makes it a DR line carrying the
        ' absolute value.
        If Diff > 0 Then
            DataGridView1(2, R).Value = "CR"
            DataGridView1(4, R).Value = 0
            DataGridView1(4, R).ReadOnly = True
            DataGridView1(5, R).Value = Diff
        End If
        If Diff < 0 Then
            DataGridView1(2, R).Value = "DR"
            DataGridView1(5, R).Value = 0
            DataGridView1(5, R).ReadOnly = True
            DataGridView1(4, R).Value = Math.Abs(Diff)
        End If
    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Digits, the dot and control keys such as Backspace pass through; any other key is
        ' swallowed before it reaches the cell.
        If (Char.IsNumber(e.KeyChar)) Or (e.KeyChar = ".") Or (Char.IsControl(e.KeyChar)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckTranMode()
        ' The panel ends visible when any line's ledger, found through the ID in the line's column
        ' 3, has 1 in its column 5; it stays hidden only when no line's ledger does.
        For Each RowDet As DataRow In Me.VeldaBexDataSet.TransactionDetails
            Dim id As Integer = RowDet(3)
            Dim row As DataRow = Me.VeldaBexDataSet.Ledgers.Rows.Find(id)
            If row(5) = 1 Then
                PnlTranMode.Visible = True
                Exit For
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' An unbalanced voucher is never written; the user is sent back to the grid.
        If Diff <> 0 Then
            Dim msg As Object
            Dim MsgDisplay As Object = MsgBoxStyle.Critical
            msg = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", MsgDisplay, "")
            DataGridView1.Focus()
            Exit Sub
        End If

        ' The button text, set to Update by Load or to Save by RefereshForm, chooses between
        ' insert and update.
        Dim Opr As String = btnSave.Text

        With TransactionList
            ' Cheque values are saved only while the panel is shown; otherwise empty strings go to
            ' the query.
            If PnlTranMode.Visible = True Then
                ChkNo = txtChkNo.Text
                ChkDate = txtChkDate.Text
            ElseIf PnlTranMode.Visible = False Then
                ChkNo = String.Empty
                ChkDate = String.Empty
            End If

            Select Case Opr
                Case "Save"
                    ' The value InsertQuery returns replaces the ID from GenerateID, and each
                    ' line's column 1 is rewritten to it before the lines are sent.
                    GAtr.TransactionID = Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))

                    For Each row As DataRow In Me.VeldaBexDataSet.TransactionDetails
                        row(1) = GAtr.TransactionID
                    Next

                    If Not SyncData() Then
                        ' The header goes with the lines already written (ON DELETE CASCADE), and
                        ' those lines are new again, so the next Save posts the voucher once.
                        ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                        For Each row As DataRow In Me.VeldaBexDataSet.TransactionDetails
                            If row.RowState = DataRowState.Unchanged Then row.SetAdded()
                        Next
                        Exit Sub
                    End If
                    ' Dh.Update gets the same 9 that RefereshForm passes to Dh.setGenerator.
                    Dh.Update(9)

                Case "Update"
                    Dim rowIndex As DataRow = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                    ' The header is updated before the lines; if synchronizing then fails, the
                    ' header change stays and the form keeps its contents for another try.
                    .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                    If Not SyncData() Then Exit Sub
                    .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)


            End Select

            ' After either branch the list is reloaded and the form reset to a new voucher with a
            ' fresh ID, an empty grid and the Save caption.
            TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
            RefereshForm()
        End With

    End Sub

    Private Function SyncData() As Boolean
        ' Only whether Synchronize throws decides the result; a normal return counts as success.
        Dim updatedRows As Integer = 0
        Try
            ' An exception here is shown in a message box, and btnSave_Click then leaves the list
            ' and the form as they are.
            Dim errors As IDictionary = Me.TransactionDetailsTableAdapter.Synchronize(Me.VeldaBexDataSet.TransactionDetails, updatedRows)
        Catch ex As Exception
            MsgBox(ex.Message)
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
