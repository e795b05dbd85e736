''' <summary>
''' Windows Forms screen that lists, adds, edits and deletes general examination rows for the record
''' keyed by G.od. On load it fills the header labels from Pview, loads that record's GExamDB rows
''' into DS, and builds a tree of visit dates. Selecting a node stores its key in RN and copies
''' columns 3 to 15 into the fields. That selection also switches Button3 to "Update". Button3 then
''' either inserts a new row or edits the RN row, pushing DS through DT.Update and rebuilding the
''' tree. rts clears the fields and returns the form to "Save" mode, and Permission flags A, E and D
''' gate insert, edit and delete.
''' </summary>
Public Class GeneralExamination
    ''' <summary>
    ''' Key of the visit last selected in the tree; Editentry and the delete handler find their row
    ''' by it.
    ''' </summary>
    Dim RN As Integer
    Dim DS As New OPDDataSet
    Dim DT As New VeldaBex.OPDDataSetTableAdapters.GExamDBTableAdapter
    Dim G As New glob
    Dim Pr As New Permission

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Together with Resp_LostFocus this steers focus: tree to the first field, last field to
    ''' Button3.
    ''' </summary>
    Private Sub TreeView1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GEVisitHistory.LostFocus
        GEHeight.Focus()
    End Sub

    Private Sub GeneralExamination_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        rts()
    End Sub

    Private Sub GeneralExamination_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pviews()
        ' Fill is filtered by G.od, so the tree lists only this record's visits.
        DT.Fill(DS.GExamDB, G.od)
        filltree()
        DateTimePicker1.Value = Now
    End Sub
 
    Private Sub filltree()
        GEVisitHistory.Nodes.Clear()
        Dim t As TreeNode
        For Each Row As DataRow In DS.GExamDB
            ' Column 2 is the visit date shown as a long date; Tag keeps the column 0 key that
            ' Rows.Find uses later.
            t = New TreeNode(Format(CDate(Row(2)), "D"))
            t.Tag = Row(0)
            GEVisitHistory.Nodes.Add(t)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The caption is the mode switch: "Save" inserts, any other text edits the RN row.
        If Button3.Text = "Save" Then
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            ' Newenntry shows its own error and rethrows; this empty Catch only skips the success
            ' message.
            Try
                Newenntry()
            Catch
                Exit Sub
            End Try
            MsgBox("Record Successfully saved")
            ' Clearing back to Save mode means a second click inserts another row instead of
            ' repeating this one.
            rts()
            GEHeight.Focus()
        Else
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Try
                Editentry()
            Catch
                Exit Sub
            End Try
            MsgBox("Record Updated")
        End If
    End Sub

    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
        RN = e.Node.Tag
        Dim r As DataRow = DS.GExamDB.Rows.Find(RN)
        ' Column indexes 3 to 15 must stay matched to the same controls in Newenntry and
        ' Editentry.
        GEHeight.Text = r(3).ToString
        GEWeight.Text = r(4).ToString
        GEBuild.Text = r(5).ToString
        Oedema.Text = r(6).ToString
        Lympha.Text = r(7).ToString
        Nutritional.Text = r(8).ToString
        Pallar.Text = r(9).ToString
        Stigmata.Text = r(10).ToString
        Appearance.Text = r(11).ToString
        Blood.Text = r(12).ToString
        Tempreture.Text = r(13).ToString
        Pulse.Text = r(14).ToString
        Resp.Text = r(15).ToString
        Button3.Text = "Update"
        Label8.Text = GEVisitHistory.SelectedNode.Text
    End Sub

    Private Sub Newenntry()
        Try
            ' Column 1 links the row to G.od, and column 2 keeps only the date part, so a picker
            ' at 3:40 PM stores that day at midnight.
            Dim t As DataRow = DS.GExamDB.NewRow
            t(1) = G.od
            t(2) = DateTimePicker1.Value.Date
            t(3) = GEHeight.Text
            t(4) = GEWeight.Text
            t(5) = GEBuild.Text
            t(6) = Oedema.Text
            t(7) = Lympha.Text
            t(8) = Nutritional.Text
            t(9) = Pallar.Text
            t(10) = Stigmata.Text
            t(11) = Appearance.Text
            t(12) = Blood.Text
            t(13) = Tempreture.Text
            t(14) = Pulse.Text
            t(15) = Resp.Text
            DS.GExamDB.Rows.Add(t)
            DT.Update(DS.GExamDB)
        Catch ex As Exception
            ' RejectChanges drops every pending change in the table, including the row just added,
            ' so a later Update does not resend it.
            DS.GExamDB.RejectChanges()
            MsgBox(ex.Message)
            Throw
        End Try
        filltree()
    End Sub

    Private Sub Editentry()
        Try
            ' Only columns 3 to 15 are rewritten; the key, owner and date stay as loaded.
            Dim t As DataRow = DS.GExamDB.Rows.Find(RN)
            ' The visit keeps its date: changing the picker clears the fields and returns to Save.
            t(3) = GEHeight.Text
            t(4) = GEWeight.Text
            t(5) = GEBuild.Text
            t(6) = Oedema.Text
            t(7) = Lympha.Text
            t(8) = Nutritional.Text
            t(9) = Pallar.Text
            t(10) = Stigmata.Text
            t(11) = Appearance.Text
            t(12) = Blood.Text
            t(13) = Tempreture.Text
            t(14) = Pulse.Text
            t(15) = Resp.Text
            DT.Update(DS.GExamDB)
        Catch ex As Exception
            DS.GExamDB.RejectChanges()
            MsgBox(ex.Message)
            Throw
        End Try
        filltree()
    End Sub

    Private Sub rts()
        GEHeight.Text = String.Empty
        GEWeight.Text = String.Empty
        GEBuild.Text = String.Empty
        ' These four controls are cleared by selection index, the rest by text.
        Oedema.SelectedIndex = -1
        Lympha.SelectedIndex = -1
        Nutritional.Text = String.Empty
        Pallar.SelectedIndex = -1
        Stigmata.SelectedIndex = -1
        Appearance.Text = String.Empty
        Blood.Text = String.Empty
        Tempreture.Text = String.Empty
        Pulse.Text = String.Empty
        Resp.Text = String.Empty
        Button3.Text = "Save"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Text = "Save"
        rts()
        GEHeight.Focus()
        ' Label8 now names the picker date that a new entry will be saved under.
        Label8.Text = DateTimePicker1.Text
    End Sub

    Private Sub pviews()
        Me.PviewTableAdapter.Fill(Me.DS.Pview, G.od)
        ' Columns 2 and 3 are joined with a space for the name label.
        Dim r As DataRow = DS.Pview.Rows.Find(G.od)
        OPDIDL.Text = r(0)
        pn.Text = r(2) & " " & r(3)
        pci.Text = r(5)
        pph.Text = r(6)
        pdoc.Text = r(7)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        rts()
        GEHeight.Focus()
        Label8.Text = DateTimePicker1.Text
    End Sub

    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim n As TreeNode = GEVisitHistory.GetNodeAt(e.X, e.Y)
            ' Setting SelectedNode fires AfterSelect, so RN becomes the clicked visit before the
            ' menu opens; clicking empty space clears the selection and shows no menu.
            GEVisitHistory.SelectedNode = n
            If n Is Nothing Then
                Exit Sub
            End If
            POP.Show(GEVisitHistory, New System.Drawing.Point(e.X, e.Y))
        End If
    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim A, B
        ' DefaultButton2 makes No the default answer.
        B = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
        A = MsgBox("Delete Record, YES, continue!!", B, "")
        If A = MsgBoxResult.Yes Then
            ' The delete permission is checked only after the user confirms.
            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Dim RoW As DataRow = DS.GExamDB.Rows.Find(RN)
            ' Delete only marks the row; DT.Update sends the removal, then the tree and fields are
            ' reset.
            RoW.Delete()
            DT.Update(DS.GExamDB)
            filltree()
            Button3.Text = "Save"
            rts()
            GEHeight.Focus()
            Label8.Text = DateTimePicker1.Text
        End If
    End Sub

    Private Sub Resp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Resp.LostFocus
        Button3.Focus()
    End Sub

End Class
