' A form that adds or edits one medical record in MRNList's MedicalRecord table. On load, G.FD = 1
' selects update mode, and the controls are filled from the row whose key is G.od; any other value
' generates a new MNR key. Save_Click calls Newenntry or Editentry, which copy the controls into
' columns 1–6 and push them through the table adapter. On an exception they reject the changes and
' set saveFailed, so the form stays open.
Imports AdminPassControle.OPDDataSet

Public Class MRNEntry
    Dim G As New glob
    Dim saveFailed As Boolean

#Region " events"
   
#End Region

#Region "Medical Record"
    Private Sub MRNEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PatientDBTableAdapter.Fill(DS.PatientDB)
        ' Defaults to the current time; in update mode it is replaced by the stored time.
        tme.Text = DateTime.Now.ToLongTimeString

        If G.FD = 1 Then
            Save.Text = "Update"
            Me.MRN.Text = G.od
            ' Rows.Find looks up by primary key; if G.od matches no row, T1 is Nothing and the
            ' next line throws.
            Dim T1 As DataRow = (MRNList.DS.MedicalRecord.Rows.Find(G.od))
            Me.Adate.Value = T1(1)
            Me.tme.Text = T1(2)
            Me.Pname.SelectedValue = T1(3)
            Me.Desc.Text = T1(4)
        Else
            Me.MRN.Text = MRNList.DS.GenerateID("MedicalRecord", "MNR")
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        ' Reset on each click so an earlier failure does not block this attempt.
        saveFailed = False
        If G.FD = 1 Then
            Editentry()
            If saveFailed Then Exit Sub
            MsgBox("Record Updated")
            Me.Close()
            ' Refilled from the database so MRNList shows the saved values.
            MRNList.MedicalRecordTableAdapter.Fill(MRNList.DS.MedicalRecord)
        Else
            Newenntry()
            If saveFailed Then Exit Sub
            MsgBox("Record Successfully saved")
            Me.Close()
            MRNList.MedicalRecordTableAdapter.Fill(MRNList.DS.MedicalRecord)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub NewOPDEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing the flag makes the next opening default to new-entry mode, since Nothing is not
        ' 1.
        G.FD = Nothing
    End Sub

#End Region

#Region "Functions"
    Private Sub Newenntry()
        Try
            Dim r As DataRow = (MRNList.DS.MedicalRecord.NewRow)

            r(1) = Me.Adate.Text
            r(2) = Me.tme.Text
            r(3) = Me.Pname.SelectedValue
            r(4) = Me.Desc.Text
            ' New records always start as "Active"; Editentry never changes column 5.
            r(5) = "Active"
            ' Stores the patient's display text next to its key in column 3.
            r(6) = Me.Pname.Text

            MRNList.DS.MedicalRecord.Rows.Add(r)
            MRNList.MedicalRecordTableAdapter.Update(MRNList.DS.MedicalRecord)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' RejectChanges discards every pending change in the table, not just this row.
            MRNList.DS.MedicalRecord.RejectChanges()
            saveFailed = True
        End Try
    End Sub

    Private Sub Editentry()
        Try
            Dim r As DataRow = MRNList.DS.MedicalRecord.Rows.Find(G.od)

            r(1) = Me.Adate.Text
            r(2) = Me.tme.Text
            r(3) = Me.Pname.SelectedValue
            r(4) = Me.Desc.Text
            r(6) = Me.Pname.Text

            MRNList.MedicalRecordTableAdapter.Update(MRNList.DS.MedicalRecord)
        Catch ex As Exception
            MsgBox(ex.Message)
            MRNList.DS.MedicalRecord.RejectChanges()
            saveFailed = True
        End Try
    End Sub
#End Region


 
End Class
