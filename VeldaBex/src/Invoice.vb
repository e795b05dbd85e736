' Enters and edits an OPD bill as a balanced pair of ledger postings plus an invoice record. Load
' picks add or edit mode from GAtr.FrmStatus, and in edit mode copies the stored invoice row into
' the one-row grid and the text boxes. Each finished grid edit runs setcalculation, which works
' out the discount, tax and total and then calls GenerateFinal to add the Other/Medicine charge.
' Save inserts a transaction header, adds a DR row for the OPD ledger and a CR row for the sales
' register with the same Final amount, adds the invoice row, and writes them through SyncData.
' Update edits the rows that Load brought in instead of adding new ones.
Imports System.Data.SqlClient
Public Class Invoice
    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler
    Private new_TransID As Integer
    ''' <summary>
    ''' Sorted on TranType so that Find("DR") and Find("CR") in Update can each locate a posting row
    ''' by its type.
    ''' </summary>
    Private dv As DataView
    ''' <summary>
    ''' Set by SyncData; both Save branches read it right after the call to decide whether to stop.
    ''' </summary>
    Private syncFailed As Boolean
    Dim G As New glob
    Dim sFunctions As New ClsFunctions
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub Invoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Refills the OPDCrdr list on close so it shows any bill saved or updated here.
        OPDCrdr.OPD_Cr_DrTableAdapter.Fill(OPDCrdr.VeldaBexViewDataSet.OPD_Cr_Dr)
    End Sub
    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A DataView follows its table, so the detail rows filled later in edit mode still show up
        ' in it.
        dv = New DataView(VeldaBexDataSet.Tables("TransactionDetails"), "", "TranType", DataViewRowState.CurrentRows)
        Me.LedgersTableAdapter.Fill(Me.VeldaBexDataSet.Ledgers)
        ' Mono leaves the box unselected when the Fill resets its list; .NET follows the list's position.
        cmbSalesReg.SelectedIndex = BindingSource2.Position
        Me.OPDbillingviewTableAdapter.Fill(Me.VeldaBexDataSet.OPDbillingview)
        Me.InvOPDParticularTableAdapter.Fill(Me.VeldaBexDataSet.InvOPDParticular)
        ' Runs on the grid's starting values so the total boxes are filled even before any edit.
        setcalculation()
        Dim x = TransactionList.VeldaBexDataSet.Transactions.Rows.Count
        ' The shared Transactions table is filled only when it is empty, so rows that are already
        ' loaded are kept.
        If x = 0 Then
            TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
        End If


        If GAtr.FrmStatus = 0 Then 'Invoice Add
            RefereshForm()
            If G.od <> 0 Then
                cmbOPD.Text = G.od
            End If
        ElseIf GAtr.FrmStatus = 1 Then 'Invoice Edit

            Me.InvoiceTableAdapter.Fill(Me.VeldaBexDataSet.Invoice, GAtr.TransactionID)
            ' Edit mode expects the fill to return the invoice for GAtr.TransactionID in row 0. If
            ' no row comes back, Rows(0) throws.
            Dim dr As DataRow = VeldaBexDataSet.Invoice.Rows(0)
            GAtr.InvoiceID = dr.Item(0)
            txtReff.Text = dr.Item(2).ToString
            dtInvoiceDate.Value = dr.Item(3)
            ' Field 4 goes to grid column 3 (tax %), field 5 to column 4 (discount %) and field 6
            ' to column 2 (gross), the same mapping Save writes back.
            DataGridView1.Item(3, 0).Value = dr.Item(4)
            DataGridView1.Item(4, 0).Value = dr.Item(5)
            DataGridView1.Item(2, 0).Value = dr.Item(6)
            txtNarration.Text = dr.Item(7).ToString
            txtFreight.Text = dr.Item(8)
            cmbOPD.SelectedValue = dr.Item(9)
            cmbSalesReg.SelectedValue = dr.Item(10)

            InviceDocviewTableAdapter.Fill(VeldaBexDataSet.InviceDocview, GAtr.InvoiceID)
            Dim drLocal As DataRow = VeldaBexDataSet.InviceDocview.Rows(0)
            txtDocNo.Text = drLocal.Item(1).ToString
            btnSave.Text = "Update"
            btnPrint.Enabled = True
            ' Recomputed after the grid is loaded so the derived boxes match the stored
            ' percentages.
            setcalculation()
            GenerateFinal()

            ' Loads the DR and CR rows of this transaction, which Update later edits through dv.
            Me.TransactionDetailsTableAdapter.Fill(Me.VeldaBexDataSet.TransactionDetails, GAtr.TransactionID)
        End If
    End Sub
    Private Sub RefereshForm()
        Dh.setGenerator(txtDocNo, 5, String.Empty)

        ' Cleared so that the next Save adds only its own two rows and SyncData sends nothing left
        ' over.
        VeldaBexDataSet.TransactionDetails.Clear()
        InvOPDParticularTableAdapter.Fill(VeldaBexDataSet.InvOPDParticular)
        cmbOPD.SelectedIndex = 0
        txtReff.Text = String.Empty
        txtNarration.Text = String.Empty
        txtFinal.Text = String.Empty
        txtFreight.Text = 0
        cmbOPD.Focus()
        setcalculation()
        btnSave.Text = "Save"
    End Sub
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Cancelling stops the grid from showing its default error dialog when a typed value
        ' cannot be stored.
        e.Cancel = True
    End Sub
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            ' Only the gross column gets the keystroke filter. Editing controls are reused across
            ' cells, so the filter is removed when any other column is edited.
            AddHandler e.Control.KeyPress, AddressOf CheckCell
        Else
            RemoveHandler e.Control.KeyPress, AddressOf CheckCell
        End If
    End Sub
    Private Sub CheckCell(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Digits, the decimal point and control keys such as Backspace pass through; every other
        ' key is dropped.
        If Char.IsNumber(e.KeyChar) = True Or e.KeyChar = "." Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        setcalculation()
    End Sub
    Private Sub setcalculation()
        Dim gr, disc, grnet, tax, net, roff As Double
        gr = DataGridView1.Item(2, 0).Value
        tax = DataGridView1.Item(3, 0).Value
        disc = DataGridView1.Item(4, 0).Value

        ' The discount is a percent of gross, and tax is a percent of the discounted amount.
        ' Example: gross 1000, discount 10, tax 5 gives grnet 100, net 900, roff 45 and a total of
        ' 945.
        grnet = gr / 100 * disc
        net = gr - grnet
        roff = net / 100 * tax
        net = net + roff

        txtGrossAmt.Text = gr
        txtTax.Text = roff
        txtDiscount.Text = grnet
        txtTotalAmount.Text = net
        GenerateFinal()

    End Sub
    Private Sub txtFreight_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFreight.Leave
        GenerateFinal()
    End Sub
    ''' <summary>
    ''' Final is the total plus the Other/Medicine charge, shown with two decimals. Example: 945 +
    ''' 55 gives 1000.00. If either box does not parse, Final is cleared.
    ''' </summary>
    Private Sub GenerateFinal()
        Try
            txtFinal.Text = Format(CDbl(txtTotalAmount.Text) + CDbl(txtFreight.Text), "F")
        Catch ex As Exception
            txtFinal.Text = String.Empty
        End Try


    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ButtonText = btnSave.Text
        ' GenerateFinal empties Final when either amount fails to parse, so this check blocks a
        ' save with a bad Other/Medicine value.
        If Not IsNumeric(txtFinal.Text) Then
            MsgBox("Enter a valid Other/Medicine amount.")
            Exit Sub
        End If
        Select Case ButtonText
            Case "Save"
                ' The header is inserted first; the ID that InsertQuery returns ties the detail
                ' and invoice rows to it.
                new_TransID = Convert.ToInt32(TransactionList.TransactionsTableAdapter.InsertQuery(txtDocNo.Text, dtInvoiceDate.Value.Date, "OPD_Bill", String.Empty, Now, txtNarration.Text))
                Dim newRow As DataRow = VeldaBexDataSet.TransactionDetails.NewRow()
                newRow.Item(1) = new_TransID
                ' The DR row puts Final on the OPD ledger and the CR row puts the same Final on
                ' the sales register, so the pair balances.
                newRow.Item(2) = "DR"
                newRow.Item(3) = cmbOPD.SelectedValue
                newRow.Item(4) = txtFinal.Text
                newRow.Item(5) = 0
                VeldaBexDataSet.TransactionDetails.Rows.Add(newRow)

                Dim newRow1 As DataRow = VeldaBexDataSet.TransactionDetails.NewRow()
                newRow1.Item(1) = new_TransID
                newRow1.Item(2) = "CR"
                newRow1.Item(3) = cmbSalesReg.SelectedValue
                newRow1.Item(4) = 0
                newRow1.Item(5) = txtFinal.Text
                VeldaBexDataSet.TransactionDetails.Rows.Add(newRow1)

                ' The invoice fields are filled in the same column order that Load reads back in
                ' edit mode.
                Dim inRow As DataRow = VeldaBexDataSet.Invoice.NewRow()
                inRow.Item(1) = new_TransID
                inRow.Item(2) = txtReff.Text
                inRow.Item(3) = dtInvoiceDate.Value
                inRow.Item(4) = DataGridView1.Item(3, 0).Value
                inRow.Item(5) = DataGridView1.Item(4, 0).Value
                inRow.Item(6) = DataGridView1.Item(2, 0).Value
                inRow.Item(7) = txtNarration.Text
                inRow.Item(8) = txtFreight.Text
                inRow.Item(9) = cmbOPD.SelectedValue
                inRow.Item(10) = cmbSalesReg.SelectedValue
                VeldaBexDataSet.Invoice.Rows.Add(inRow)
                SyncData()
                If syncFailed Then
                    ' The header goes with a line already written (ON DELETE CASCADE), so the next
                    ' Save posts the bill once.
                    ClsFunctions.DeleteTransaction(TransactionList.TransactionsTableAdapter.Connection, new_TransID)
                    Exit Sub
                End If
                Dh.Update(5)
                MsgBox("Bill Dispatch Successfully..")

            Case "Update"
                Dim funrow As DataRow = TransactionList.VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)
                TransactionList.TransactionsTableAdapter.UpdateQuery(txtDocNo.Text, dtInvoiceDate.Value.Date, "OPD_Bill", String.Empty, Now, txtNarration.Text, GAtr.TransactionID, GAtr.TransactionID)
                ' This relies on the DR and CR rows that Load filled in edit mode; each Find
                ' returns the row's position in the TranType-sorted view.
                Dim indx1 As Integer = dv.Find("DR")
                dv.Item(indx1)("TranType") = "DR"
                dv.Item(indx1)("LedgerID") = cmbOPD.SelectedValue
                dv.Item(indx1)("DR") = txtFinal.Text
                dv.Item(indx1)("CR") = 0
                Dim indx2 As Integer = dv.Find("CR")
                dv.Item(indx2)("TranType") = "CR"
                dv.Item(indx2)("LedgerID") = cmbSalesReg.SelectedValue
                dv.Item(indx2)("DR") = 0
                dv.Item(indx2)("CR") = txtFinal.Text
                ' The row is found by the InvoiceID that Load took from the stored invoice.
                Dim inrow As DataRow = VeldaBexDataSet.Invoice.Rows.Find(GAtr.InvoiceID)
                inrow.Item(2) = txtReff.Text
                inrow.Item(3) = dtInvoiceDate.Value
                inrow.Item(4) = DataGridView1.Item(3, 0).Value
                inrow.Item(5) = DataGridView1.Item(4, 0).Value
                inrow.Item(6) = DataGridView1.Item(2, 0).Value
                inrow.Item(7) = txtNarration.Text
                inrow.Item(8) = txtFreight.Text
                inrow.Item(9) = cmbOPD.SelectedValue
                inrow.Item(10) = cmbSalesReg.SelectedValue
                SyncData()
                If syncFailed Then Exit Sub
                ' Refills the shared Transactions table so it shows the edited header.
                TransactionList.TransactionsTableAdapter.Fill(TransactionList.VeldaBexDataSet.Transactions)
                MsgBox("Bill Updated Successfully..")
        End Select
        ' After either branch succeeds, the form goes back to a blank add state with the button
        ' reading Save.
        RefereshForm()
    End Sub
    Private Sub SyncData()
        Dim rowaffected As Integer = 0
        syncFailed = False
        Try
            ' Details are written before the invoice. If either step throws, both tables drop
            ' their pending changes, so a later attempt starts again from the last accepted state.
            Dim TransactionDetResults As IDictionary = TransactionDetailsTableAdapter.Synchronize(VeldaBexDataSet.TransactionDetails, rowaffected)
            InvoiceTableAdapter.Update(VeldaBexDataSet.Invoice)
        Catch ex As Exception
            syncFailed = True
            VeldaBexDataSet.TransactionDetails.RejectChanges()
            VeldaBexDataSet.Invoice.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The invoice ID is stored in G.od before the report opens; Load also reads G.od.
        G.od = GAtr.InvoiceID
        sFunctions.setReportViewer("OPDBillReport")
    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

End Class
