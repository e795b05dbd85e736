''' <summary>
''' Creates or edits an admission bill and posts it as a balanced DR/CR transaction. On load,
''' GAtr.FrmStatus picks the path: 0 clears the form for a new bill, and 1 loads an existing invoice
''' with its items, document number and transaction lines by GAtr.TransactionID. Grid edits fill
''' item rows from InvoiceAbillparticular. Compute sums the item columns, and GenerateFinal adds
''' freight to give txtFinal. The button text chooses Save or Update: Save writes the header, the
''' detail pair, the invoice and the items in that order, and deletes the header if a later step
''' fails. Both paths end in RefereshForm.
''' </summary>
Public Class AdInvoice
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    ''' <summary>
    ''' Id returned by the header insert in Save; it ties the detail lines and the invoice to the
    ''' header and is used to delete the header on failure.
    ''' </summary>
    Private new_TransID As Integer
    ''' <summary>
    ''' Reused for two things: the particular id in CellEndEdit, and a DataView row index in Update.
    ''' </summary>
    Private val As Integer
    ''' <summary>
    ''' View of TransactionDetails sorted by TranType, so Find("DR") and Find("CR") in Update locate
    ''' the bill's two lines by type.
    ''' </summary>
    Dim dv As DataView
    Dim G As New glob
    Dim sFunctions As New ClsFunctions

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub AdInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Refills the AdmitCrdr list on close so it shows what was saved.
        AdmitCrdr.AdmitCr_DrTableAdapter.Fill(AdmitCrdr.VeldaBexViewDataSet.AdmitCr_Dr)
    End Sub

    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.InvoiceAbillparticularTableAdapter.Fill(Me.VeldaBexDataSet.InvoiceAbillparticular)
        ' A DataView tracks its table live, so the rows filled at the end of the edit path show up
        ' in dv.
        dv = New DataView(Me.VeldaBexDataSet.Tables("TransactionDetails"), "", "TranType", DataViewRowState.CurrentRows)

        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        ' Mono leaves the box unselected when the Fill resets its list; .NET follows the list's position.
        cmbSalesReg.SelectedIndex = BindingSource2.Position
        Me.AdmitviewforbillingTableAdapter.Fill(Me.VeldaBexDataSet.Admitviewforbilling)

        Dim ds As Integer
        ' Transactions is filled only when empty; Update looks rows up in it by TransactionID.
        ds = TransactionList.VeldaBexDataSet.Transactions.Rows.Count
        If ds = 0 Then
            TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
        End If

        If GAtr.FrmStatus = 0 Then
            GAtr.InvoiceID = 0
            RefereshForm()
            If G.od <> 0 Then
                cmbOPD.Text = G.od
            End If
        ElseIf GAtr.FrmStatus = 1 Then

            InvoiceTableAdapter.Fill(Me.VeldaBexDataSet.Invoice, GAtr.TransactionID)
            ' Expects the Fill to return at least one invoice row for the transaction.
            Dim r As DataRow = Me.VeldaBexDataSet.Invoice.Rows(0)
            ' Column positions match those Save writes: 2 reference, 3 date, 7 narration, 8
            ' freight, 9 OPD ledger, 10 sales ledger.
            GAtr.InvoiceID = r(0)
            txtReff.Text = r(2).ToString
            dtInvoiceDate.Value = CDate(r(3))
            txtNarration.Text = r(7).ToString
            txtFreight.Text = r(8)
            cmbOPD.SelectedValue = r(9)
            cmbSalesReg.SelectedValue = r(10)

            InvItemsTableAdapter.Fill(Me.VeldaBexDataSet.InvItems, GAtr.InvoiceID)
            With DataGridView1
                .AutoGenerateColumns = False
                .DataSource = BindingSource5
            End With


            InviceDocviewTableAdapter.Fill(Me.VeldaBexDataSet.InviceDocview, GAtr.InvoiceID)
            Dim rr As DataRow = Me.VeldaBexDataSet.InviceDocview.Rows(0)
            txtDocNo.Text = rr(1).ToString
            btnPrint.Enabled = True
            btnSave.Text = "Update"
            ' Recomputes txtFinal from the loaded freight and the current total.
            GenerateFinal()
            Me.TransactionDetailsTableAdapter.Fill(Me.VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
        End If
        ' New items take the bill's InvoiceID by default.
        VeldaBexDataSet.InvItems.InvoiceIDColumn.DefaultValue = GAtr.InvoiceID

    End Sub

    Private Sub RefereshForm()

        GAtr.InvoiceID = 0
        ' Given txtDocNo and the IPDInvoice code; Dh.Update with the same code runs only after a
        ' full Save.
        Dh.setGenerator(txtDocNo, TranscodeT.IPDInvoice, String.Empty)

        ' Clearing first drops rows left from the previous bill, including unsaved ones, before
        ' items are filled for InvoiceID 0.
        Me.VeldaBexDataSet.InvItems.Clear()
        Me.VeldaBexDataSet.TransactionDetails.Clear()
        InvItemsTableAdapter.Fill(Me.VeldaBexDataSet.InvItems, GAtr.InvoiceID)
        With DataGridView1
            .AutoGenerateColumns = False
            .DataSource = BindingSource5
        End With

        ' Needs at least one entry in the OPD list.
        cmbOPD.SelectedIndex = 0

        txtReff.Text = String.Empty
        txtNarration.Text = String.Empty
        txtTotalQty.Text = 0
        txtGrossAmt.Text = 0
        txtDiscount.Text = 0
        txtTax.Text = 0
        txtTotalAmount.Text = 0
        txtFreight.Text = 0
        txtFinal.Text = 0

        cmbOPD.Focus()
        btnSave.Text = "Save"

    End Sub

#Region "Datagird"

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Cancelling stops the grid's default error dialog for a value that does not fit its
        ' column.
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' The grid can reuse one editing control across cells, so the digit filter added for
        ' column 4 has to be removed when another column is edited.
        If DataGridView1.CurrentCell.ColumnIndex = 4 Then
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End If

    End Sub

    Private Sub CheckCell(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Digits, "." and control keys such as Backspace pass; every other key is swallowed.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim iRow As Integer = DataGridView1.CurrentRow.Index

        If e.ColumnIndex = 0 Then
            If DataGridView1.CurrentCell.Value IsNot DBNull.Value Then


                Dim lid As Integer = DataGridView1.CurrentCell.Value
                ' Needs a primary key on InvoiceAbillparticular; the chosen particular's columns 2
                ' to 4 fill grid columns 1 to 3.
                Dim r As DataRow = VeldaBexDataSet.InvoiceAbillparticular.Rows.Find(lid)
                val = CInt(r(0))
                DataGridView1.Item(1, iRow).Value = r(2)
                DataGridView1.Item(2, iRow).Value = r(3)
                DataGridView1.Item(3, iRow).Value = r(4)
                ' For a new bill this is 0; Save later overwrites column 1 of every item row with
                ' the real InvoiceID.
                DataGridView1.Item(5, iRow).Value = GAtr.InvoiceID

            End If
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim cell As DataGridViewCell = DataGridView1.Item(e.ColumnIndex, e.RowIndex)
        ' Sending Tab moves focus past read-only cells, so the user only lands on editable ones.
        If (Not cell Is Nothing) AndAlso cell.ReadOnly Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

#End Region

    Private Sub txtFreight_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFreight.Leave
        GenerateFinal()
    End Sub

    Private Sub GenerateFinal()
        Try
            ' Example: total 1200 and freight 50 give "1250.00". Non-numeric text makes CDbl
            ' throw, and txtFinal keeps its old value.
            txtFinal.Text = Format(CDbl(txtTotalAmount.Text) + CDbl(txtFreight.Text), "F")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim iSqlResult As Integer
        Dim transTemp As DataRow
        Dim tranSecDR As DataRow, tranSecCR As DataRow
        Dim InvDet As DataRow
        Dim result As DialogResult
        Dim str As String = btnSave.Text

        ' RefereshForm sets the text to "Save", and loading an existing bill sets it to "Update".
        Select Case str
            Case "Save"
                new_TransID = Convert.ToInt32(TransactionList.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtInvoiceDate.Value.Date, "Admit_Bill", String.Empty, Now, txtNarration.Text))

                tranSecDR = Me.VeldaBexDataSet.TransactionDetails.NewRow

                ' Detail columns: 1 transaction id, 2 type, 3 ledger, 4 DR, 5 CR.
                tranSecDR(1) = new_TransID
                tranSecDR(2) = "DR"
                ' The OPD ledger is debited and the sales register credited with the same
                ' txtFinal. For 1250.00 that gives DR 1250/CR 0 and DR 0/CR 1250, so the pair
                ' balances.
                tranSecDR(3) = cmbOPD.SelectedValue
                tranSecDR(4) = txtFinal.Text
                tranSecDR(5) = 0
                Me.VeldaBexDataSet.TransactionDetails.Rows.Add(tranSecDR)

                tranSecCR = Me.VeldaBexDataSet.TransactionDetails.NewRow
                tranSecCR(1) = new_TransID
                tranSecCR(2) = "CR"
                tranSecCR(3) = cmbSalesReg.SelectedValue
                tranSecCR(4) = 0
                tranSecCR(5) = txtFinal.Text
                Me.VeldaBexDataSet.TransactionDetails.Rows.Add(tranSecCR)

                iSqlResult = 0
                Try
                    Dim aRecs As IDictionary
                    ' iSqlResult is reset to 0 before each Synchronize; the returned dictionary is
                    ' not read.
                    aRecs = Me.TransactionDetailsTableAdapter.Synchronize(Me.VeldaBexDataSet.TransactionDetails, iSqlResult)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Dropping the two added rows keeps a retried Save from posting a second pair.
                    Me.VeldaBexDataSet.TransactionDetails.RejectChanges()
                    ' The header goes with any line already written, so the next Save posts the bill once.
                    ClsFunctions.DeleteTransaction(TransactionList.TransactionsTableAdapter.Connection, new_TransID)
                    Exit Sub
                End Try


                InvDet = Me.VeldaBexDataSet.Invoice.NewRow
                InvDet(1) = new_TransID
                InvDet(2) = txtReff.Text
                InvDet(3) = dtInvoiceDate.Value
                InvDet(4) = 0   'Trans Total
                InvDet(5) = 0
                InvDet(6) = 0
                InvDet(7) = txtNarration.Text
                InvDet(8) = txtFreight.Text
                InvDet(9) = CInt(cmbOPD.SelectedValue)
                InvDet(10) = CInt(cmbSalesReg.SelectedValue)
                Me.VeldaBexDataSet.Invoice.Rows.Add(InvDet)
                ' The invoice row is written before the items, because the items need its id.
                Me.InvoiceTableAdapter.Update(Me.VeldaBexDataSet.Invoice)

                ' Read after Update, so the items take whatever id the row holds once it has been
                ' written.
                GAtr.InvoiceID = InvDet(0)
                Dim rw As DataRow

                ' Every item row gets the new id, including rows given 0 in CellEndEdit.
                For Each rw In Me.VeldaBexDataSet.InvItems.Rows
                    rw(1) = GAtr.InvoiceID
                Next

                iSqlResult = 0
                Try
                    Dim aRecs As IDictionary
                    aRecs = Me.InvItemsTableAdapter.Synchronize(Me.VeldaBexDataSet.InvItems, iSqlResult)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' The items already written go with the header; all are new again for the next Save.
                    ClsFunctions.DeleteTransaction(TransactionList.TransactionsTableAdapter.Connection, new_TransID)
                    For Each rw In Me.VeldaBexDataSet.InvItems.Rows
                        If rw.RowState = DataRowState.Unchanged Then rw.SetAdded()
                    Next
                    Exit Sub
                End Try
                ' Runs only once the header, the detail lines, the invoice and the items have all
                ' been written.
                Dh.Update(TranscodeT.IPDInvoice)
                MsgBox("Bill Dispatch Successfully..")


            Case "Update"

                'Updation of Transaction
                transTemp = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                TransactionList.TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtInvoiceDate.Value.Date, "Admit_Bill", String.Empty, Now, txtNarration.Text, GAtr.TransactionID, GAtr.TransactionID)

                ' Find on the sort column returns the index of the row whose TranType is "DR", or
                ' -1 if there is none. The loaded transaction is expected to have one DR line and
                ' one CR line.
                val = dv.Find("DR")
                dv(val)("TranType") = "DR"
                dv(val)("LedgerID") = cmbOPD.SelectedValue
                dv(val)("DR") = txtFinal.Text
                dv(val)("CR") = 0

                val = dv.Find("CR")
                dv(val)("TranType") = "CR"
                dv(val)("LedgerID") = cmbSalesReg.SelectedValue
                dv(val)("DR") = 0
                dv(val)("CR") = txtFinal.Text

                iSqlResult = 0
                Try
                    Dim aRecs As IDictionary
                    aRecs = Me.TransactionDetailsTableAdapter.Synchronize(Me.VeldaBexDataSet.TransactionDetails, iSqlResult)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Restores the DR and CR rows to their loaded values so a retry starts from
                    ' them.
                    Me.VeldaBexDataSet.TransactionDetails.RejectChanges()
                    Exit Sub
                End Try

                ' The Invoice table holds this bill from the load, so it is found by InvoiceID.
                InvDet = Me.VeldaBexDataSet.Invoice.Rows.Find(GAtr.InvoiceID)

                InvDet(2) = txtReff.Text
                InvDet(3) = dtInvoiceDate.Value
                InvDet(4) = 0   'Trans Total
                InvDet(5) = 0
                InvDet(6) = 0
                InvDet(7) = txtNarration.Text
                InvDet(8) = txtFreight.Text
                InvDet(9) = CInt(cmbOPD.SelectedValue)
                InvDet(10) = CInt(cmbSalesReg.SelectedValue)
                Me.InvoiceTableAdapter.Update(Me.VeldaBexDataSet.Invoice)

                iSqlResult = 0
                Try
                    Dim aRecs As IDictionary
                    aRecs = Me.InvItemsTableAdapter.Synchronize(Me.VeldaBexDataSet.InvItems, iSqlResult)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                ' The header list is refilled so it shows the changed document number, date and
                ' narration.
                TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)

                MsgBox("Bill Updated Successfully..")


        End Select

        transTemp = Nothing
        tranSecDR = Nothing
        tranSecCR = Nothing
        InvDet = Nothing

        ' Both paths reset the form to a new bill, which also puts the button back into Save mode.
        RefereshForm()

    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' With no items the totals keep the zeros from RefereshForm, because Sum over no rows
        ' gives DBNull, which CDbl rejects.
        If VeldaBexDataSet.InvItems.Rows.Count = 0 Then Exit Sub
        Compute()

    End Sub

    Private Sub Compute()
        Dim dt As DataTable

        dt = Me.VeldaBexDataSet.InvItems

        Try
            ' The filter " " selects every row. Example: LineTotal 1000, TaxAmount 100 and
            ' DiscountAmt 50 give a gross of 1000 − 100 + 50 = 950.
            txtTotalAmount.Text = Format(CDbl(dt.Compute("Sum(LineTotal)", " ")), "F")
            txtTax.Text = Format(CDbl(dt.Compute("Sum(TaxAmount)", " ")), "F")
            txtDiscount.Text = Format(CDbl(dt.Compute("Sum(DiscountAmt)", " ")), "F")
            txtGrossAmt.Text = CDbl(txtTotalAmount.Text) - CDbl(txtTax.Text) + CDbl(txtDiscount.Text)
            ' Subtracts one for the grid's blank new-row line.
            txtTotalQty.Text = DataGridView1.RowCount - 1

        Catch ex As Exception

        Finally
            ' Runs in Finally, so txtFinal is recomputed even when a sum fails.
            GenerateFinal()
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        G.od = GAtr.InvoiceID

        sFunctions.setReportViewer("ABillReport")

    End Sub
End Class
