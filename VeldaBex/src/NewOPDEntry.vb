''' <summary>
''' Creates or edits one OPD visit row in OPDList's shared OPDDB table, with the mode taken from the
''' shared G.FD flag. When G.FD is 1, G.od is the OPD id of the row to edit; otherwise G.od is the
''' MRN to preselect. Load fills the controls, Save writes them back through Editentry or Newenntry,
''' and closing resets G.FD to 0 so the next opening defaults to a new entry.
''' </summary>
Public Class NewOPDEntry

    Dim G As New glob

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If Me.cmbMRN.Text = String.Empty Then
            MsgBox("Please Select MRN for New Opd", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' Both branches close the form first, yet the OPDDis refill below still runs afterwards so
        ' the list shows the change.
        If G.FD = 1 Then
            Call Editentry()
            MsgBox("Record Updated", MsgBoxStyle.OkOnly)
            Me.Close()
        Else
            Call Newenntry()
            MsgBox("Record Successfully saved", MsgBoxStyle.OkOnly)
            Me.Close()
        End If
        OPDList.OPDDisTableAdapter.Fill(OPDList.DS.OPDDis)
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub NewOPDEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        Me.Dispose()
    End Sub
    Dim PN, MRN As Integer
    Private Sub NewOPDEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MedicalRecordTableAdapter.Fill(Me.DS.MedicalRecord)
        Me.DocDBTableAdapter.Fill(Me.DS.DocDB)
        ' Default time for a new entry; edit mode overwrites it with the stored time.
        Me.tme.Text = Date.Now.ToLongTimeString
        If G.FD = 1 Then
            ' The filter is cleared so the stored MRN can be selected, and the combo is locked
            ' below so an edit cannot move the visit to another patient.
            Me.BndSrcMRN.Filter = Nothing
            Me.Save.Text = "Update"
            Me.OPDid.Text = G.od
            Dim DR As DataRow
            DR = OPDList.DS.OPDDB.Rows.Find(G.od)
            Me.cmbMRN.SelectedValue = DR(6)
            Me.Idoc.SelectedValue = DR(2)
            Me.Desc.Text = DR(3).ToString
            Me.Adate.Value = DR(4)
            Me.tme.Text = DR(5).ToString
            Me.cmbMRN.Enabled = False
        Else
            Me.cmbMRN.SelectedValue = G.od
            Me.OPDid.Text = OPDList.DS.GenerateID("OPDDB", "OPDID")
        End If
    End Sub
    Private Sub Newenntry()
        Dim DR As DataRow
        Try
            DR = OPDList.DS.OPDDB.NewRow
            DR(1) = txtPName.Tag
            DR(2) = Idoc.SelectedValue
            DR(3) = Desc.Text
            DR(4) = Adate.Value.Date
            DR(5) = tme.Text
            DR(6) = Me.cmbMRN.SelectedValue
            OPDList.DS.OPDDB.Rows.Add(DR)
            OPDList.OPDDBTableAdapter.Update(OPDList.DS.OPDDB)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            ' Runs even when the insert fails, so the selected patient's medical record column 5
            ' is saved as "Work in OPD" either way.
            Dim MR As DataRow
            MR = DS.MedicalRecord.Rows.Find(Me.cmbMRN.SelectedValue)
            MR(5) = "Work in OPD"
            MedicalRecordTableAdapter.Update(DS.MedicalRecord)

        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim DR As DataRow
            ' Find uses OPDDB's primary key on OPDList's loaded dataset; column positions match
            ' Newenntry.
            DR = OPDList.DS.OPDDB.Rows.Find(G.od)
            DR(1) = txtPName.Tag
            DR(2) = Idoc.SelectedValue
            DR(3) = Desc.Text
            DR(4) = Adate.Value.Date
            DR(5) = tme.Text
            DR(6) = Me.cmbMRN.SelectedValue

            OPDList.OPDDBTableAdapter.Update(OPDList.DS.OPDDB)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub
End Class
