' Edits one contra voucher: a header row in the Transactions table loaded on TransactionList, and
' its debit and credit lines in TransactionDetails, bound to DataGridView1. On load the form
' either starts a new voucher through RefereshForm or, when GAtr.FrmStatus is 1, fills the header
' fields and lines for GAtr.TransactionID from the list's loaded rows. Grid events let each line's
' DR/CR type decide which amount cell is editable, while Compute totals both sides and puts the
' difference on the last row. Saving is refused until Diff is zero. It then writes the header
' through TransactionList's adapter, synchronizes the lines, refills the list and resets to a new
' voucher.
Imports System.Data.SQLClient
Public Class Contra

    Private GAtr As New GlobAttributes
    Private Dh As New DocHandler
    Private sFunctions As New ClsFunctions
    ''' <summary>
    ''' Total debit minus total credit, set by Compute from the two-decimal text boxes;
    ''' btnSave_Click writes nothing while it is non-zero.
    ''' </summary>
    Private Diff As Double
    ''' <summary>
    ''' Cheque values staged for the header queries; btnSave_Click sets both to empty strings when
    ''' the cheque panel is hidden.
    ''' </summary>
    Private ChkNo As String
    Private ChkDate As String

#Region " Form Load - Close "

    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LedgersTableAdapter.Fill(VeldaBexDataSet.Ledgers)
        BndSrcLedger.Filter = "LedGroupID IN (1,5)"

        '-------------
        'if TransactionList form is not load, load that bcoz to reflect changes in TranList
        '-------------
        With TransactionList
            Dim RowCount As Integer
            RowCount = .VeldaBexDataSet.Transactions.Rows.Count
            ' The list is filled only when empty, so the Find below and GenerateID have rows to
            ' work on; an already-filled list is not refreshed here.
            If RowCount = 0 Then
                .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End If
        End With

        If GAtr.FrmStatus = 0 Then
            RefereshForm()

        ElseIf GAtr.FrmStatus = 1 Then
            ' Find looks up the primary key and returns Nothing when the ID is not in the list's
            ' table, so the next line would fail; edit mode depends on that row being loaded.
            Dim tRow As DataRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)

            txtDocNo.Text = tRow.Item(1).ToString
            dtTransDate.Value = tRow.Item(2)
            GAtr.VouType = tRow(3).ToString

            txtAddress.Text = tRow(6).ToString
            If tRow(4) IsNot DBNull.Value Then
                PnlTranMode.Visible = True
                txtChkNo.Text = tRow(4).ToString
                txtChkDate.Text = tRow(5).ToString
            Else
                PnlTranMode.Visible = False
            End If
            btnSave.Text = "Update"
            TransactionDetailsTableAdapter.Fill(VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
        End If
        ' New grid lines take the current ID as TransID; for a new voucher this is the generated
        ' ID, which Save replaces with the one InsertQuery returns.
        VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID

        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = VeldaBexDataSet.TransactionDetails
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False


    End Sub

    Private Sub RefereshForm()
        GAtr.TransactionID = TransactionList.VeldaBexDataSet.GenerateID("Transactions", "TransID")
        ' Cleared, not filled for that ID, which a bill saved since the list was filled may hold.
        VeldaBexDataSet.TransactionDetails.Clear()
        Diff = 0
        PnlTranMode.Visible = False

        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"

        Dh.setGenerator(txtDocNo, 8, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"
    End Sub

    Private Sub Transaction_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#End Region

#Region " DataGrid Methods - Cell Entered - Set Data - Viewing Required Cell "

    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Cancel asks the grid to abandon the operation that raised the error, so a bad value is
        ' not committed to the bound row.
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' CheckCell filters keys only while column 4 is edited. The grid reuses its editing
        ' controls, so the handler is removed for other columns to keep the filter from carrying
        ' over.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell

        End If
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' The first line is always fixed as a CR line and its type cell is locked.
        If e.RowIndex = 0 Then
            DataGridView1(2, 0).Value = "CR"
            DataGridView1(2, 0).ReadOnly = True
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim i As Integer = e.RowIndex
        ' Until a line's DR/CR type is chosen, columns 3 to 5 stay read-only. After that only the
        ' amount cell matching the type is editable, and entering the other one sends Tab to move
        ' past it; a CR line takes its amount in column 5 and skips column 4.
        If DataGridView1(2, i).Value IsNot DBNull.Value Then
            Select Case e.ColumnIndex
                Case 3
                    DataGridView1(3, i).ReadOnly = False
                Case 4
                    If DataGridView1(2, i).Value = "CR" Then
                        DataGridView1(4, i).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(4, i).ReadOnly = False
                    End If
                Case 5
                    If DataGridView1(2, i).Value = "DR" Then
                        DataGridView1(5, i).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(5, i).ReadOnly = False
                    End If

            End Select
        Else
            DataGridView1(3, i).ReadOnly = True
            DataGridView1(4, i).ReadOnly = True
            DataGridView1(5, i).ReadOnly = True
        End If
    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        If VeldaBexDataSet.TransactionDetails.Rows.Count <> 0 Then
            CheckTranMode()
            Compute()
        End If
    End Sub

    Private Sub Compute()
        Dim TranDetTable As DataTable = VeldaBexDataSet.TransactionDetails
        ' The blank filter keeps every row. Diff is taken from the formatted text, so the balance
        ' is tested at two decimals, e.g. debits 500.00 and credits 300.00 give Diff 200.
        txtDebit.Text = Format(CDbl(TranDetTable.Compute("Sum(DR)", " ")), "F")
        txtCredit.Text = Format(CDbl(TranDetTable.Compute("Sum(CR)", " ")), "F")
        Diff = CDbl(txtDebit.Text) - CDbl(txtCredit.Text)

        Dim row As Integer = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(row).DataBoundItem Is Nothing Then Exit Sub
        ' With Diff 200 the last row becomes CR with debit 0 locked and credit 200; with Diff -150
        ' it becomes DR with debit 150. A Diff of zero leaves the row untouched.
        If Diff > 0 Then
            DataGridView1(2, row).Value = "CR"
            DataGridView1(4, row).Value = 0
            DataGridView1(4, row).ReadOnly = True
            DataGridView1(5, row).Value = Diff
        End If

        If Diff < 0 Then
            DataGridView1(2, row).Value = "DR"
            DataGridView1(5, row).Value = 0
            DataGridView1(5, row).ReadOnly = True
            DataGridView1(4, row).Value = Math.Abs(Diff)
        End If
    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, the decimal point and control keys such as Backspace pass; every other key is
        ' swallowed. Repeated points and pasted text are not checked here.
        If (Char.IsNumber(e.KeyChar)) Or (e.KeyChar = ".") Or (Char.IsControl(e.KeyChar)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckTranMode()
        ' The cheque panel is shown as soon as any line's ledger has 1 in column 5, and hidden
        ' when none do. With no lines it keeps its state. Every line's ledger must be in the
        ' Ledgers table, which is filled in full because only the binding source is filtered.
        For Each tRow As DataRow In VeldaBexDataSet.TransactionDetails
            Dim ledgerID As Integer = CInt(tRow(3))
            Dim ledRow As DataRow = VeldaBexDataSet.Ledgers.Rows.Find(ledgerID)
            If ledRow(5) = 1 Then
                PnlTranMode.Visible = True
                Exit For
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub


#End Region


#Region " Save - Update - Sync Data - Call other form (PartnyList form)  "

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' An unbalanced voucher writes nothing: the message is shown and focus goes back to the
        ' grid.
        If Diff <> 0 Then
            Dim vbCrit As Object
            Dim intCrit As Object
            vbCrit = MsgBoxStyle.Critical
            intCrit = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", vbCrit, "")
            DataGridView1.Focus()
            Exit Sub
        End If

        Dim s As String = btnSave.Text

        Dim dRow, tRow As DataRow
        With TransactionList
            If PnlTranMode.Visible = True Then
                ChkNo = txtChkNo.Text
                ChkDate = txtChkDate.Text
            ElseIf PnlTranMode.Visible = False Then
                ChkNo = String.Empty
                ChkDate = String.Empty
            End If

            Select Case s
                Case "Save"
                    ' The header is inserted first and its returned ID is written into column 1 of
                    ' every line, so the lines point at the real header before they are
                    ' synchronized.
                    GAtr.TransactionID = Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))
                    For Each dRow In VeldaBexDataSet.TransactionDetails
                        dRow(1) = GAtr.TransactionID
                    Next
                    If Not SyncData() Then
                        ' The header goes with the lines already written (ON DELETE CASCADE), and
                        ' those lines are new again, so the next Save posts the voucher once.
                        ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                        For Each dRow In VeldaBexDataSet.TransactionDetails
                            If dRow.RowState = DataRowState.Unchanged Then dRow.SetAdded()
                        Next
                        Exit Sub
                    End If
                    ' Runs only after the lines synchronized, with the same 8 that RefereshForm
                    ' passes to setGenerator.
                    Dh.Update(8)

                Case "Update"
                    tRow = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                    ' The header is updated before the lines. If the sync fails, the header change
                    ' stays and the form is left as it is, so Update can be retried.
                    .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                    If Not SyncData() Then Exit Sub
                    .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)

            End Select

            TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)

            ' After a save or an update the form returns to a new voucher.
            RefereshForm()

        End With


    End Sub

    Private Function SyncData() As Boolean

        ' Passed to Synchronize; its value is not used after the call.
        Dim RowsAffected As Integer = 0
        Try

            Dim Result As System.Collections.IDictionary

            ' Sync errors are shown but not rethrown, and the caller keeps the form as it is.
            Result = TransactionDetailsTableAdapter.Synchronize(VeldaBexDataSet.TransactionDetails, RowsAffected)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' False sends btnSave_Click out early, so the form keeps the unsaved voucher instead
            ' of resetting.
            Return False
        End Try
        Return True
    End Function

    Private Sub txtChkDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Changing the cheque date makes the cheque number editable.
        txtChkNo.ReadOnly = False
    End Sub

#End Region

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing raises FormClosed, which disposes the form, so the next open loads it again.
        Me.Close()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

    End Sub
End Class
