''' <summary>
''' Creates a new ledger group record or edits an existing one chosen on the LedgerGroupList form.
''' Load checks GAtr.FrmStatus to pick the mode. In edit mode it copies the row keyed by
''' GAtr.LedGroupID into the controls and fields. Choosing a parent in cmbGroupUnder derives the
''' hierarchy fields from that parent's row. btnSave writes the controls and fields into
''' LedgerGroupList's LedgerGroups table by column position, pushes the table to the database
''' through that form's table adapter, and then clears the form for the next entry.
''' </summary>
Public Class LedgerGroup

    Dim GAtr As New GlobAttributes
    Dim Dh As New DocHandler

    Dim Group As DataView
    ''' <summary>
    ''' Hierarchy values written to columns 4 to 6 on save; they are set by the edit-mode load or
    ''' copied from the chosen parent.
    ''' </summary>
    Dim PriGroupID As Integer
    Dim GroupLevel As Integer
    Dim NatureID As Integer
    ''' <summary>
    ''' Holds Y or N; a Y row opens with the save button hidden, so it cannot be changed here.
    ''' </summary>
    Dim PreDefined As Char


    Private Sub LedgerGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cmbGroupUnder_SelectedIndexChanged looks up parents in this form's copy, while edit-mode
        ' reads and all writes go through LedgerGroupList's dataset.
        Me.LedgerGroupsTableAdapter.Fill(Me.VeldaBexDataSet.LedgerGroups)
        Me.AccNatureTableAdapter.Fill(Me.VeldaBexDataSet.AccNature)

        Dim NoOfRows As Integer
        With LedgerGroupList
            NoOfRows = .VeldaBexDataSet.LedgerGroups.Rows.Count
            ' The edit lookup and both save branches need LedgerGroupList's table, so it is loaded
            ' here if that form has no rows yet.
            If NoOfRows = 0 Then
                .LedgerGroupsTableAdapter.Fill(.VeldaBexDataSet.LedgerGroups)
            End If
            If GAtr.FrmStatus = 0 Then
                FormReferesh()
            ElseIf GAtr.FrmStatus = 1 Then
                Dim dr As DataRow
                dr = .VeldaBexDataSet.LedgerGroups.Rows.Find(GAtr.LedGroupID)
                txtDocNo.Text = dr(1).ToString
                txtGroupName.Text = dr(2).ToString
                ' A parent id of 0 marks a top-level group, shown as Primary with no combo
                ' selection.
                If dr(3) = 0 Then
                    cmbGroupUnder.SelectedIndex = -1
                    cmbGroupUnder.Text = "Primary"
                Else
                    cmbGroupUnder.SelectedValue = dr(3)
                End If
                PriGroupID = dr(4)
                GroupLevel = dr(5)
                NatureID = dr(6)
                txtRemarks.Text = dr(7).ToString
                PreDefined = dr(8)
                lblNature.Text = (dr(9))
                If PreDefined = "Y" Then
                    btnSave.Visible = False
                ElseIf PreDefined = "N" Then
                    btnSave.Visible = True
                End If
                ' The button caption doubles as the mode flag that btnSave_Click switches on.
                btnSave.Text = "Update"
            End If
        End With
    End Sub
    Private Sub FormReferesh()
        GAtr.ClearForm(Me)
        ' Generator key 17 matches the Dh.Update(17) call made after each insert attempt.
        Dh.setGenerator(txtDocNo, 17, String.Empty)
        PreDefined = "N"
        btnSave.Visible = True
        btnSave.Text = "Save"
    End Sub


    Private Sub cmbGroupUnder_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroupUnder.SelectedIndexChanged
        ' Setting SelectedIndex to -1 in Load also raises this event, so the guard keeps the
        ' loaded values.
        If cmbGroupUnder.SelectedIndex >= 0 Then
            Dim dr As DataRow
            Dim i As Integer = cmbGroupUnder.SelectedValue
            dr = VeldaBexDataSet.LedgerGroups.Rows.Find(i)
            PriGroupID = dr(4)
            ' A child sits one level below its parent, so a parent at level 2 gives 3; the primary
            ' group and nature are inherited unchanged.
            GroupLevel = CInt(dr(5)) + 1
            NatureID = dr(6)
            lblNature.Text = dr(9)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ctrlText As String = btnSave.Text
        Dim Saved As Boolean = False
        With LedgerGroupList
            Select Case ctrlText
                Case "Save"
                    Dim LdgDr As DataRow
                    LdgDr = .VeldaBexDataSet.LedgerGroups.NewRow
                    Try
                        LdgDr(1) = txtDocNo.Text
                        LdgDr(2) = txtGroupName.Text
                        ' No selection stores 0, the top-level marker that Load reads back as
                        ' Primary.
                        LdgDr(3) = If(cmbGroupUnder.SelectedIndex >= 0, cmbGroupUnder.SelectedValue, 0)
                        LdgDr(4) = PriGroupID
                        LdgDr(5) = GroupLevel
                        LdgDr(6) = NatureID
                        LdgDr(7) = txtRemarks.Text
                        LdgDr(8) = PreDefined
                        LdgDr(9) = lblNature.Text
                        .VeldaBexDataSet.LedgerGroups.Rows.Add(LdgDr)
                        .LedgerGroupsTableAdapter.Update(.VeldaBexDataSet.LedgerGroups)
                        Saved = True
                    Catch ex As Exception
                        ' Removes the unsaved row from the table so that a retry does not leave a
                        ' second copy.
                        If LdgDr.RowState = DataRowState.Added Then LdgDr.RejectChanges()
                        MsgBox(ex.Message)
                    Finally
                        ' Runs whether or not the insert succeeded.
                        Dh.Update(17)
                    End Try

                Case "Update"
                    Dim LdgDr As DataRow = .VeldaBexDataSet.LedgerGroups.Rows.Find(GAtr.LedGroupID)
                    Try
                        LdgDr(1) = txtDocNo.Text
                        LdgDr(2) = txtGroupName.Text
                        LdgDr(3) = If(cmbGroupUnder.SelectedIndex >= 0, cmbGroupUnder.SelectedValue, 0)
                        LdgDr(4) = PriGroupID
                        LdgDr(5) = GroupLevel
                        LdgDr(6) = NatureID
                        LdgDr(7) = txtRemarks.Text
                        LdgDr(8) = PreDefined
                        LdgDr(9) = lblNature.Text
                        .LedgerGroupsTableAdapter.Update(.VeldaBexDataSet.LedgerGroups)
                        Saved = True
                    Catch ex As Exception
                        ' Restores the row's previous values so the table matches the database
                        ' after a failed update.
                        LdgDr.RejectChanges()
                        MsgBox(ex.Message)
                    Finally
                        ' Only a stored edit returns the form to new-entry mode; on failure the
                        ' form stays in Update mode with the entered values.
                        If Saved Then btnSave.Text = "Save"
                    End Try
            End Select
            ' Both branches reset the form for a new group once the change is stored.
            If Saved Then FormReferesh()
        End With
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtGroupName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGroupName.TextChanged

    End Sub
End Class
