''' <summary>
''' Adds or edits one lab test row in the FTdesign table held by LABTitleDisplay's dataset. G.FD
''' picks the mode on load: 1 edits the row whose key is G.od, and any other value starts a new row
''' with G.od as the preselected group. The group combo's value is cached in HID, which Newenntry
''' and Editentry write to column 0 along with the name and detail before pushing the table through
''' the adapter. Each writer sets Saved, which Save_Click checks before reporting success.
''' </summary>
Public Class Labsubtest
    Dim G As New glob
    Dim HID As Integer
    Dim Saved As Boolean
    Private Sub Labsubtest_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Leaves FD at 0, the value that selects add mode on load.
        G.FD = 0
        Me.Dispose()
    End Sub

    Private Sub Labsubtest_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FHdesignTableAdapter.Fill(DS.FHdesign)
        If G.FD = 1 Then
            STID.Text = G.od
            Save.Text = "Update"
            Dim DR As DataRow
            ' Find looks up by primary key; columns 0, 2 and 3 hold group, name and detail, the
            ' same positions the save routines write.
            DR = LABTitleDisplay.DS.FTdesign.Rows.Find(G.od)
            Ingroup.SelectedValue = DR(0)
            Tname.Text = DR(2)
            Detail.Text = DR(3)
        Else
            Ingroup.SelectedValue = G.od
            Tname.Text = String.Empty
            Detail.Text = String.Empty
            STID.Text = LABTitleDisplay.DS.GenerateID("FTdesign", "FTTitleID")
        End If
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If Me.Tname.Text = String.Empty Then
            MsgBox("Please Fill Test Name !!!", MsgBoxStyle.OkOnly)
            Tname.Focus()
            Exit Sub
        End If
        If Me.Ingroup.Text = String.Empty Then
            MsgBox("Please Create Lab Type First !!!", MsgBoxStyle.OkOnly)
            Tname.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            If Not Saved Then Exit Sub
            MsgBox("Record Updated", MsgBoxStyle.OkOnly)
            Close() : Dispose()
        Else
            Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved", MsgBoxStyle.OkOnly)
            Tname.Text = String.Empty
            Ingroup.SelectedIndex = -1
            Tname.Focus()
            ' With a numeric string, += 1 adds numerically, so "12" becomes "13", showing the next
            ' ID for the following entry.
            STID.Text += 1
        End If
    End Sub

    Private Sub Ingroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ingroup.SelectedIndexChanged
        ' Both save routines write HID to column 0, so the saved group is whatever was last
        ' selected here.
        HID = Ingroup.SelectedValue
    End Sub
    Private Sub Newenntry()
        Dim DR As DataRow = Nothing
        Saved = False
        Try
            DR = LABTitleDisplay.DS.FTdesign.NewRow
            DR(0) = HID
            DR(2) = Me.Tname.Text
            DR(3) = Me.Detail.Text
            LABTitleDisplay.DS.FTdesign.Rows.Add(DR)
            LABTitleDisplay.FTdesignTableAdapter.Update(LABTitleDisplay.DS.FTdesign)
            Saved = True
        Catch p As Exception
            ' Deleting a row still in the Added state removes it from the table outright, so the
            ' next Update does not retry a failed insert.
            If DR IsNot Nothing AndAlso DR.RowState = DataRowState.Added Then DR.Delete()
            MsgBox(p.Message)
        End Try
    End Sub

    Private Sub Editentry()
        Dim DR As DataRow = Nothing
        Saved = False
        Try
            DR = LABTitleDisplay.DS.FTdesign.Rows.Find(G.od)
            DR(0) = HID
            DR(2) = Me.Tname.Text
            DR(3) = Me.Detail.Text
            LABTitleDisplay.FTdesignTableAdapter.Update(LABTitleDisplay.DS.FTdesign)
            Saved = True
        Catch p As Exception
            ' RejectChanges restores the row's original values, keeping the table in step with the
            ' database after a failed update.
            If DR IsNot Nothing Then DR.RejectChanges()
            MsgBox(p.Message)
        End Try
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class
