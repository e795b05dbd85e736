''' <summary>
''' Form that adds a new bed row or edits an existing one in the Bed table held by wbedlist's
''' dataset, choosing the mode from G.FD and taking either the row key or the Ingroup value from
''' G.od.
''' </summary>
Public Class Wbedentry
    Dim G As New glob
    Dim HID As Integer
    Private Saved As Boolean
    Private Sub Wbedentry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the edit-mode flag that Load and Save_Click read.
        G.FD = 0
        Save.Text = "Save"
    End Sub
    Private Sub Wbedentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Ward table is filled before any SelectedValue is assigned below.
        WardTableAdapter.Fill(DS.Ward)
        If G.FD = 1 Then
            STID.Text = G.od
            Save.Text = "Update"
            Dim rowmain As DataRow
            ' Find looks up by primary key; columns 1 to 4 are read in the same order Newenntry
            ' and Editentry write them.
            rowmain = wbedlist.DS.Bed.Rows.Find(G.od)
            Ingroup.SelectedValue = rowmain(1)
            Tname.Text = rowmain(2) : Detail.Text = rowmain(3) : Edate.Value = rowmain(4)
        Else
            Ingroup.SelectedValue = G.od
            ' HID is set here directly, so Newenntry has a value even if the selection never
            ' changes.
            HID = G.od
            Tname.Text = String.Empty : Detail.Text = String.Empty
            STID.Text = wbedlist.DS.GenerateID("Bed", "BedID")
            Tname.Focus()
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If Tname.Text = String.Empty Then
            MsgBox("Please Fill Test Name !!!")
            Tname.Focus()
            Exit Sub
        End If
        If Ingroup.Text = String.Empty Then
            MsgBox("Please Create Lab Type First !!!")
            Tname.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            If Not Saved Then Exit Sub
            MsgBox("Record Updated")
            Close() : Dispose()
        Else
            Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved")
            Tname.Text = String.Empty
            Ingroup.SelectedValue = G.od
            Tname.Focus()
            ' The next ID is the displayed one plus 1, so "7" becomes 8.
            STID.Text = STID.Text + 1
        End If
    End Sub

    Private Sub Ingroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ingroup.SelectedIndexChanged
        ' HID follows the selection and is written to column 1 on save.
        HID = Ingroup.SelectedValue
    End Sub
    Private Sub Newenntry()
        Saved = False
        Try
            Dim rowmain As DataRow

            rowmain = wbedlist.DS.Bed.NewRow
            rowmain(1) = HID
            rowmain(2) = Tname.Text
            rowmain(3) = Detail.Text
            rowmain(4) = Edate.Value.Date
            ' A new bed always starts as "Vacant" with column 6 at 0.
            rowmain(5) = "Vacant"   'bed Status.
            rowmain(6) = 0
            wbedlist.DS.Bed.Rows.Add(rowmain)
            wbedlist.BedTableAdapter.Update(wbedlist.DS.Bed)
            Saved = True
        Catch ex As Exception
            ' RejectChanges drops the pending row, and Saved stays False, so Save_Click keeps the
            ' form open.
            wbedlist.DS.Bed.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Editentry()
        Saved = False
        Try
            Dim Row As DataRow
            Row = wbedlist.DS.Bed.Rows.Find(G.od)
            Row(1) = HID
            Row(2) = Tname.Text
            Row(3) = Detail.Text
            Row(4) = Edate.Value.Date

            wbedlist.BedTableAdapter.Update(wbedlist.DS.Bed)
            Saved = True
        Catch ex As Exception
            ' Rolls back the edited values so the dataset matches the database again.
            wbedlist.DS.Bed.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
