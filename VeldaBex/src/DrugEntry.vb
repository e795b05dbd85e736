''' <summary>
''' Adds or edits one drug row in the FDDrugHead table that Drugs.DS holds. On load, G.FD = 1
''' selects edit mode: the row keyed by G.od fills the fields, and the button reads "Update".
''' Otherwise a new ID is generated and the fields are cleared. The save button checks the name and
''' manufacturer, then calls Newenntry or Editentry. Each writes through Drugs.DT and sets Saved,
''' which the caller checks before reporting success.
''' </summary>
Public Class DrugEntry
    Dim G As New glob
    Private Saved As Boolean
    Private Sub Appointments_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resetting G.FD makes the next open start in new-entry mode unless a caller sets it to 1
        ' again.
        G.FD = 0
        Button3.Text = "Save"

    End Sub

    Private Sub Appointments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G.UP = 0
        Me.FDrugCategaryTableAdapter.Fill(Me.OPDDataSet.FDrugCategary)
        If G.FD = 1 Then
            Button3.Text = "Update"
            Dim R As DataRow
            R = Drugs.DS.FDDrugHead.Rows.Find(G.od)
            EID.Text = R.Item(0)
            Dname.Text = R.Item(1)
            mfg.Text = R.Item(2)
            Cat.SelectedValue = R.Item(3)

        Else ' generate new records
            EID.Text = Drugs.DS.GenerateID("FDDrugHead", "DrugID")
            Cat.SelectedIndex = -1
            Cat.Focus()
            Dname.Text = String.Empty
            mfg.Text = String.Empty
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Dname.Text = String.Empty Then
            MsgBox("Please Fill Drug Name !!!")

            Dname.Focus()
            Exit Sub
        End If
        If mfg.Text = String.Empty Then
            MsgBox("Please Fill Drug Manufacturing Details !!!")

            mfg.Focus()
            Exit Sub
        End If

        ' The mode comes from the caption set at load, not from G.FD.
        If Button3.Text = "Update" Then
            Call Editentry()
            If Not Saved Then Exit Sub
            MsgBox("Record Updated")
        Else
            Call Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved")
            Dname.Text = String.Empty
            Dname.Focus()
            mfg.Text = String.Empty
            ' With a numeric ID text, the addition is arithmetic, so "12" becomes 13 and the form
            ' shows the next number.
            EID.Text = EID.Text + 1
        End If
    End Sub

    Private Sub Newenntry()
        ' Saved starts False, so any exception leaves it False and Button3_Click stops before its
        ' success message.
        Saved = False
        Try
            Dim Y As DataRow = Drugs.DS.FDDrugHead.NewRow
            Y.Item(1) = Dname.Text
            Y.Item(2) = mfg.Text
            Y.Item(3) = Cat.SelectedValue
            Drugs.DS.FDDrugHead.Rows.Add(Y)
            Drugs.DT.Update(Drugs.DS.FDDrugHead)
            Saved = True
        Catch ex As Exception
            ' RejectChanges covers the whole table, so it drops the added row along with any other
            ' pending changes in FDDrugHead.
            Drugs.DS.FDDrugHead.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A failed update undoes the row's changes, so the drug list keeps what is saved.
    ''' </summary>
    Private Sub Editentry()
        Saved = False
        Try
            ' The row is looked up again by G.od, the key that load used to fill the fields.
            Dim Y As DataRow = Drugs.DS.FDDrugHead.Rows.Find(G.od)
            Y.Item(1) = Dname.Text
            Y.Item(2) = mfg.Text
            Y.Item(3) = Cat.SelectedValue
            Drugs.DT.Update(Drugs.DS.FDDrugHead)
            Saved = True
        Catch ex As Exception
            Drugs.DS.FDDrugHead.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub bttnPeriod_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        ' G.UP is set before Updater opens; load had set it to 0.
        G.UP = 4
        Updater.Show()
    End Sub
End Class
