Public Class Ledger

    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler

    Dim PreDefined As Char

    ''' <summary>
    ''' Ledgers columns 7 to 22, in column order: Name, Address, City, State, PinCode, Phone_P,
    ''' Phone_A, Fax, Web, Email, ContactPerson, BankAccount, BranchName, BSRCode, PAN, TIN.
    ''' </summary>
    Private Function Details() As TextBox()
        Return New TextBox() {txtName, txtAddress, txtCity, txtState, txtPinCode, txtPhoneP, txtPhoneA, txtFax, _
            txtWeb, txtEmail, txtContactPerson, txtBankAccount, txtBranchName, txtBSRCode, txtPAN, txtTIN}
    End Function

    Private Sub Ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        ' Lookups and saves go through LedgerList's dataset and adapter, so the list shows the
        ' change. Its table is filled if empty so Find below has rows to search.
        With LedgerList
            If .VeldaBexDataSet.Ledgers.Rows.Count = 0 Then
                .LedgersTableAdapter.Fill(.VeldaBexDataSet.Ledgers)
            End If
            If GAtr.FrmStatus = 0 Then
                FormReferesh()
            ElseIf GAtr.FrmStatus = 1 Then
                ' GAtr.LedgerID is the ledger last clicked in LedgerList.
                Dim dr As DataRow = .VeldaBexDataSet.Ledgers.Rows.Find(GAtr.LedgerID)
                txtDocNo.Text = dr(1).ToString
                txtLedgerName.Text = dr(4).ToString
                cmbGroupUnder.SelectedValue = dr(5)
                txtRemarks.Text = dr(6).ToString
                Dim i As Integer
                For Each t As TextBox In Details()
                    t.Text = dr(7 + i).ToString
                    i += 1
                Next
                PreDefined = dr(24).ToString
                ' Built-in ledgers ("Y") get no Save button, so they cannot be edited here.
                btnSave.Visible = (PreDefined <> "Y")
                btnSave.Text = "Update"
            End If
        End With
    End Sub

    Private Sub FormReferesh()
        GAtr.ClearForm(Me)
        Dh.setGenerator(txtDocNo, 18, String.Empty)
        PreDefined = "N"
        btnSave.Visible = True
        btnSave.Text = "Save"
    End Sub

    Private Sub cmbGroupUnder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroupUnder.SelectedIndexChanged
        ' The ledger takes the nature of its group.
        If cmbGroupUnder.SelectedIndex >= 0 Then
            Dim dr As DataRow = VeldaBexDataSet.LedgerGroups.Rows.Find(cmbGroupUnder.SelectedValue)
            lblNature.Text = dr(9).ToString
        End If
    End Sub

    Private Sub Fillrow(ByVal dr As DataRow)
        dr(1) = txtDocNo.Text
        dr(4) = txtLedgerName.Text
        dr(5) = cmbGroupUnder.SelectedValue
        dr(6) = txtRemarks.Text
        Dim i As Integer
        For Each t As TextBox In Details()
            dr(7 + i) = t.Text
            i += 1
        Next
        dr(24) = PreDefined
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtLedgerName.Text = String.Empty Then
            MsgBox("Please Fill Ledger Name !!!")
            txtLedgerName.Focus()
            Exit Sub
        End If
        If cmbGroupUnder.SelectedIndex < 0 Then
            MsgBox("Please Select Group !!!")
            cmbGroupUnder.Focus()
            Exit Sub
        End If
        With LedgerList
            ' The button caption is the mode switch, as in LedgerGroup.
            Select Case btnSave.Text
                Case "Save"
                    Dim LdgDr As DataRow = .VeldaBexDataSet.Ledgers.NewRow
                    Try
                        LdgDr(2) = Now
                        Fillrow(LdgDr)
                        .VeldaBexDataSet.Ledgers.Rows.Add(LdgDr)
                        .LedgersTableAdapter.Update(.VeldaBexDataSet.Ledgers)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        Dh.Update(18)
                    End Try
                Case "Update"
                    Dim LdgDr As DataRow = .VeldaBexDataSet.Ledgers.Rows.Find(GAtr.LedgerID)
                    Try
                        Fillrow(LdgDr)
                        .LedgersTableAdapter.Update(.VeldaBexDataSet.Ledgers)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
            End Select
            ' Both branches end by resetting the form for a new ledger.
            FormReferesh()
        End With
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
