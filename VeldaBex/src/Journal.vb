''' <summary>
''' The form enters and edits a journal voucher: a header (document number, date, voucher type,
''' cheque number and date, address) plus debit and credit lines held in TransactionDetails and
''' shown in DataGridView1. On load, GAtr.FrmStatus picks the mode: 0 starts a new voucher under a
''' generated ID, and 1 loads an existing voucher from TransactionList's dataset. Grid events keep
''' each line's DR/CR side consistent with its amount cells, and Compute fills the last row with the
''' balancing amount. Diff, set by Compute, must be zero before btnSave_Click inserts or updates the
''' header and then writes the lines through SyncData.
''' </summary>
Public Class Journal
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Dim sFunctions As New ClsFunctions

    ''' <summary>
    ''' Debit total minus credit total from the last Compute run; btnSave_Click refuses to save
    ''' while it is non-zero, and RefereshForm resets it to 0.
    ''' </summary>
    Dim Diff As Double
    ''' <summary>
    ''' Sent with the header insert or update; both become empty strings when the cheque panel is
    ''' hidden.
    ''' </summary>
    Dim ChkNo, ChkDate As String
    ''' <summary>
    ''' Filtered view of Ledgers that the ledger combo uses on DR lines.
    ''' </summary>
    Dim bs As BindingSource
    Private Sub Transaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Ledgers must be filled first, because bs filters these rows and CheckTranMode looks
        ' ledgers up by ID in them.
        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)

        Dim objView As DataView = New DataView(VeldaBexDataSet.Ledgers)
        bs = New BindingSource
        bs.DataSource = objView
        ' Like with no wildcard matches the whole text, so a LedGroupID of 1 is dropped while 12
        ' is kept; the Convert is needed because Like compares strings.
        bs.Filter = "Convert(LedGroupID, 'System.String') NOT Like '1' And Convert(LedGroupID, 'System.String') NOT Like '5'"


        ''========== Call Transaction List And Count
        With TransactionList
            ' The list is filled only when it is empty, so that Rows.Find in edit mode has rows to
            ' search.
            If .VeldaBexDataSet.Transactions.Rows.Count = 0 Then
                .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End If

            If (GAtr.FrmStatus = 0) Then

                Call RefereshForm()

            ElseIf (GAtr.FrmStatus = 1) Then

                ' Header columns are read by position: 1 document number, 2 date, 3 voucher type,
                ' 4 cheque number, 5 cheque date, 6 address.
                Dim drRow As DataRow = VeldaBex.TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                txtDocNo.Text = drRow(1).ToString

                dtTransDate.Value = drRow(2)
                GAtr.VouType = drRow(3).ToString
                txtAddress.Text = drRow(6).ToString
                ' A non-null stored cheque number is what shows the cheque panel when an existing
                ' voucher is opened.
                If Not drRow(4) Is DBNull.Value Then
                    PnlTranMode.Visible = True
                    txtChkNo.Text = drRow(4).ToString
                    txtChkDate.Text = drRow(5).ToString
                Else
                    PnlTranMode.Visible = False
                End If

                ' The caption doubles as the mode flag that btnSave_Click reads to choose between
                ' insert and update.
                btnSave.Text = "Update"
                ' Passing the ID loads only this voucher's lines into TransactionDetails.
                Me.TransactionDetailsTableAdapter.Fill(Me.VeldaBexDataSet.TransactionDetails, CType(GAtr.TransactionID, System.Nullable(Of Integer)))

            End If

            ' New grid rows take this TransID by default; for a new voucher this is the generated
            ' ID, and Save replaces it with the ID the insert returns.
            Me.VeldaBexDataSet.TransactionDetails.TransIDColumn.DefaultValue = GAtr.TransactionID
        End With
        ' Only the designer's columns are used. The handlers below treat column 2 as the DR/CR
        ' side, 3 as the ledger, 4 as the debit amount and 5 as the credit amount.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = VeldaBexDataSet.TransactionDetails
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(1).Visible = False

    End Sub
    ''' <summary>
    ''' Resets the form for a new voucher; it runs on load in mode 0 and after every successful
    ''' save.
    ''' </summary>
    Private Sub RefereshForm()

        ' The lines are cleared, not filled for the generated ID: a bill saved since the
        ' transaction list was filled may already hold that ID.
        GAtr.TransactionID = VeldaBex.TransactionList.VeldaBexDataSet.GenerateID("Transactions", "TransID")
        Me.VeldaBexDataSet.TransactionDetails.Clear()
        Diff = 0
        PnlTranMode.Visible = False
        txtDebit.Text = "0.00"
        txtCredit.Text = "0.00"
        ' The same 11 is passed to Dh.Update once an insert has succeeded.
        Dh.setGenerator(txtDocNo, 11, String.Empty)
        GAtr.ClearForm(Me)
        btnSave.Text = "Save"

    End Sub

    Private Sub Transaction_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Grid data errors are cancelled, so the grid shows no default error dialog for them.
        e.Cancel = True
    End Sub

    '==========Call Event Handler
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' Only the debit amount column gets the key filter; the handler is removed for other
        ' columns, because the grid can reuse one editing control across cells.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End If

    End Sub
    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' The first line of every voucher is fixed to the debit side.
        If e.RowIndex = 0 Then
            DataGridView1(2, 0).Value = "DR"
            DataGridView1(2, 0).ReadOnly = True
        End If
    End Sub
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' The ledger list depends on the row's side: DR rows get the filtered bs and CR rows get
        ' BndSrcLedger. A row with no side keeps whatever source it had.
        If e.ColumnIndex = 3 Then
            Dim cb As DataGridViewComboBoxCell = DirectCast(DataGridView1(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If DataGridView1(2, e.RowIndex).Value = "DR" Then
                cb.DataSource = bs
            ElseIf DataGridView1(2, e.RowIndex).Value = "CR" Then
                cb.DataSource = BndSrcLedger
            End If
        End If
    End Sub
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim RowIndex As Integer = e.RowIndex
        ' Until a side is chosen, the ledger and both amounts stay locked. Entering the amount
        ' column of the opposite side locks it and tabs onward; for example, on a CR row, entering
        ' column 4 moves focus to column 5.
        If DataGridView1(2, RowIndex).Value IsNot DBNull.Value Then

            Select Case e.ColumnIndex
                Case 3
                    DataGridView1(3, RowIndex).ReadOnly = False
                Case 4
                    If DataGridView1(2, RowIndex).Value = "CR" Then
                        DataGridView1(4, RowIndex).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(4, RowIndex).ReadOnly = False
                    End If
                Case 5
                    If DataGridView1(2, RowIndex).Value = "DR" Then
                        DataGridView1(5, RowIndex).ReadOnly = True
                        SendKeys.Send("{Tab}")
                    Else
                        DataGridView1(5, RowIndex).ReadOnly = False
                    End If
            End Select
        Else
            DataGridView1(3, RowIndex).ReadOnly = True
            DataGridView1(4, RowIndex).ReadOnly = True
            DataGridView1(5, RowIndex).ReadOnly = True
        End If

    End Sub
    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete

        ' Nothing as an Integer is 0, so the check and totals run whenever at least one line
        ' exists.
        If VeldaBexDataSet.TransactionDetails.Rows.Count <> Nothing Then
            Call CheckTranMode()
            Call Compute()
        End If
    End Sub
    Private Sub Compute()
        Dim dt As DataTable = VeldaBexDataSet.TransactionDetails
        Dim DrTotal, CrTotal As Double
        ' The blank filter sums every row in the table.
        DrTotal = CType(dt.Compute("Sum(DR)", " "), Double)
        CrTotal = CType(dt.Compute("Sum(CR)", " "), Double)
        txtDebit.Text = Format(CType(DrTotal, Double), "F")
        txtCredit.Text = Format(CType(CrTotal, Double), "F")
        ' Diff is taken from the two-decimal strings, so it is rounded to cents; for example, DR
        ' 100.00 and CR 60.00 give 40.
        Diff = txtDebit.Text - txtCredit.Text


        Dim RowIndex As Integer = DataGridView1.Rows.Count - 1
        ' Mono's empty last row has no line to hold the value yet; .NET keeps it in the row's cells.
        If DataGridView1.Rows(RowIndex).DataBoundItem Is Nothing Then Exit Sub
        ' Debits exceeding credits turn the last row into a CR line for the gap, so DR 100 against
        ' CR 60 gives CR 40; the opposite case, DR 50 against CR 80, gives a DR line of 30.
        If Diff > 0 Then

            DataGridView1(2, RowIndex).Value = "CR"
            DataGridView1(4, RowIndex).Value = 0
            DataGridView1(4, RowIndex).ReadOnly = True
            DataGridView1(5, RowIndex).Value = Diff
        End If
        If Diff < 0 Then
            DataGridView1(2, RowIndex).Value = "DR"
            DataGridView1(5, RowIndex).Value = 0
            DataGridView1(5, RowIndex).ReadOnly = True
            DataGridView1(4, RowIndex).Value = Math.Abs(Diff)
        End If


    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        ' Digits, the decimal point and control keys such as Backspace pass; every other key is
        ' swallowed. More than one point can still be typed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub CheckTranMode()
        ' The panel shows as soon as any line's ledger has 1 in column 5, and the loop stops
        ' there; if no line matches, the last row checked leaves the panel hidden.
        For Each drDet As DataRow In VeldaBexDataSet.TransactionDetails
            Dim LedgerID As Integer = CInt(drDet(3))
            Dim drLed As DataRow = Me.VeldaBexDataSet.Ledgers.Rows.Find(LedgerID)
            If drLed(5) = 1 Then
                PnlTranMode.Visible = True
                Exit For
            Else
                PnlTranMode.Visible = False
            End If
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ''=============Check Creditor and Debit Value
        If Diff <> Nothing Then
            Dim Msg, Style, Response
            Style = 48
            Msg = MsgBox("Voucher Creadit-Debit Value Does not Match, continue!!", Style, "")
            DataGridView1.Focus()
            Exit Sub
        End If
        '====================Save Edit Delete 
        Dim Btn As String
        Btn = btnSave.Text
        With TransactionList

            ' Cheque fields are saved only while the panel is visible.
            If PnlTranMode.Visible = True Then
                ChkNo = txtChkNo.Text
                ChkDate = txtChkDate.Text
            ElseIf PnlTranMode.Visible = False Then
                ChkNo = String.Empty
                ChkDate = String.Empty
            End If
            Select Case Btn
                Case "Save" ''Insert
                    '' Save Head
                    GAtr.TransactionID = System.Convert.ToInt32(.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text))
                    ''Updtae Detail With Head ID
                    For Each drDet As DataRow In Me.VeldaBexDataSet.TransactionDetails
                        ' The ID returned by the insert replaces the generated default on every
                        ' line, so the lines point at the header that was actually written.
                        drDet(1) = GAtr.TransactionID
                    Next
                    If Not SyncData() Then
                        ' The header goes with the lines already written (ON DELETE CASCADE), and
                        ' those lines are new again, so the next Save posts the voucher once.
                        ClsFunctions.DeleteTransaction(.TransactionsTableAdapter.Connection, GAtr.TransactionID)
                        For Each drDet As DataRow In Me.VeldaBexDataSet.TransactionDetails
                            If drDet.RowState = DataRowState.Unchanged Then drDet.SetAdded()
                        Next
                        Exit Sub
                    End If
                    ''IncremetDocument
                    Dh.Update(11)
                Case "Update"
                    Dim drTran As DataRow = .VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                    .TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtTransDate.Value.Date, GAtr.VouType, ChkNo, ChkDate, txtAddress.Text, GAtr.TransactionID, GAtr.TransactionID)
                    ' If the lines fail here, the header update already made stays in place, and
                    ' the form keeps its edits.
                    If Not SyncData() Then Exit Sub
                    .TransactionsTableAdapter.Fill(.VeldaBexDataSet.Transactions)
            End Select

            ' The list is refreshed so that it shows the saved voucher; RefereshForm then switches
            ' the form back to a new blank voucher in Save mode.
            VeldaBex.TransactionList.TransactionsTableAdapter.Fill(VeldaBex.TransactionList.VeldaBexDataSet.Transactions)
            Call RefereshForm()

        End With
    End Sub
    ''' <summary>
    ''' Returns False only when Synchronize throws, after showing the message; otherwise it returns
    ''' True.
    ''' </summary>
    Private Function SyncData() As Boolean
        Dim nChanges As Integer = 0
        Try
            Dim changes As IDictionary = Me.TransactionDetailsTableAdapter.Synchronize(Me.VeldaBexDataSet.TransactionDetails, nChanges)
        Catch ex As Exception
            ' Errors are shown in a message box, and the save stops there with the form as it is.
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub txtChkDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Editing the cheque date makes the cheque number editable.
        txtChkNo.ReadOnly = False
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Dim bmp As New Bitmap(Me.Width, Me.Height)
        ' The bitmap is sized to the form, but the area drawn is sized from MDIParent1's right
        ' panel; the image is saved as JPEG only if the dialog is confirmed, and both objects are
        ' disposed afterwards.
        Me.DrawToBitmap(bmp, New Rectangle(0, 0, MDIParent1.SplitContainer1.Panel2.Width, MDIParent1.SplitContainer1.Panel2.Height))
        Dim save As New SaveFileDialog
        save.FileName = "Screen"
        save.Filter = "(*.jpeg)|*.jpeg"
        save.RestoreDirectory = True
        If save.ShowDialog = Windows.Forms.DialogResult.OK Then
            bmp.Save(save.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If
        save.Dispose()
        bmp.Dispose()
    End Sub
End Class
