''' <summary>
''' Records lab visits and their test results for the record keyed by G.od. Entries in InvLAB are
''' listed by date in a tree, and each entry owns Labparticulars rows (heading, title, description)
''' that are edited through the grid. The captions of Button3 and Button7 hold the form's mode:
''' "Save"/"Add" mean an entry not yet written, and "Update"/"Add_N" mean the entry whose key is in
''' RN. Particulars are first staged in the in-memory table; newentry writes the entry row, copies
''' its new key into each staged particular and then calls Sync to push them. Selecting a tree node
''' loads that entry and its particulars and switches both captions to saved-entry mode, while
''' Button2 or deleting the entry switches them back.
''' </summary>
Public Class LabTests
    Dim G As New glob
    Dim Pr As New Permission
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub LabTests_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clrf()
    End Sub

    Private Sub LabTests_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabTemplateTableAdapter.Fill(DS.LabTemplate)
        ' pviews expects a Pview row whose key equals G.od and copies its columns into the header
        ' labels.
        pviews()
        ' InvLAB is filtered by G.od and must be filled before filltree runs at the end of Load,
        ' since the tree is built from this table.
        InvLABTableAdapter.Fill(DS.InvLAB, G.od)
        FTdesignTableAdapter.Fill(DS.FTdesign)
        FHdesignTableAdapter.Fill(DS.FHdesign)
        ' The titles follow the chosen heading through the relation the designer names; joined after
        ' the Fill, as Mono drops the relation while the headings are empty.
        FHdesignFTdesignBindingSource.DataSource = BindingSource1
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = BindingSource3
        ' Heading and title each take a quarter of the grid width, and Result takes the remaining
        ' half less both buttons and a 20-pixel gap; with an 800-pixel grid and 80-pixel buttons
        ' that is 200, 200 and 400 - 160 - 20 = 220.
        cmbTestHead.Width = DataGridView1.Width / 4
        cmbSubtest.Width = DataGridView1.Width / 4
        cmbSubtest.Left = cmbTestHead.Left + cmbTestHead.Width
        Result.Width = (DataGridView1.Width / 2) - (Button6.Width + Button7.Width) - 20
        Result.Left = cmbSubtest.Left + cmbSubtest.Width
        filltree()
        ' Binding may preselect the first item, so the pickers and the description are cleared
        ' only after all fills and layout are done.
        cmbTestHead.SelectedIndex = -1
        cmbSubtest.SelectedIndex = -1
        Result.Text = String.Empty
        Tdate.Focus()

    End Sub
    ''' <summary>
    ''' Key of the current entry; set by tree selection and by newentry, and read by Add_N,
    ''' Editentry and the entry delete.
    ''' </summary>
    Dim RN As Integer
    Private Sub filltree()
        GEVisitHistory.Nodes.Clear()
        Dim TN As TreeNode
        For Each R As DataRow In DS.InvLAB
            ' Column 8 is the visit date, shown in the culture's long date pattern; the tag keeps
            ' the row key from column 0, which AfterSelect reads back into RN.
            TN = New TreeNode(Format(CDate(R.Item(8)), "D"))
            TN.Tag = R.Item(0)
            GEVisitHistory.Nodes.Add(TN)
        Next
        GEVisitHistory.Focus()

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If cmbTestHead.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            cmbTestHead.Focus()
            Exit Sub
        End If
        If cmbSubtest.Text = String.Empty Then
            MsgBox("Please Select Title !!!")
            cmbSubtest.Focus()
            Exit Sub
        End If
        If Result.Text = String.Empty Then
            MsgBox("Please Write Description !!!")
            Result.Focus()
            Exit Sub
        End If
        ' Button7's text is the mode. "Add" adds to an unsaved entry, "Update" edits the grid row
        ' found by pid, and "Add_N" adds to the loaded entry RN. The "Add" check comes before
        ' "Update", and "Add_N" shares the "Update" If, so resetting the text after an update
        ' cannot also add a row.
        If Button7.Text = "Add" Then
            Try
                Dim r As DataRow
                ' Column 1, the owning entry key, stays empty here; newentry fills it once the
                ' entry row has its key.
                r = DS.Labparticulars.NewRow
                r.Item(2) = cmbTestHead.Text
                r.Item(3) = cmbSubtest.Text
                r.Item(4) = Result.Text
                DS.Labparticulars.Rows.Add(r)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If Button7.Text = "Update" Then
            Try
                Dim r As DataRow
                ' pid comes from the last grid double-click; if no row has that key, Find returns
                ' Nothing, the assignment throws and the message is shown.
                r = DS.Labparticulars.Rows.Find(pid)
                r.Item(2) = cmbTestHead.Text
                r.Item(3) = cmbSubtest.Text
                r.Item(4) = Result.Text
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' After an edit the mode returns to the add mode that matches the entry: "Save" on
            ' Button3 means the entry is still unsaved.
            If Button3.Text = "Save" Then
                Button7.Text = "Add"
            Else
                Button7.Text = "Add_N"
            End If
        ElseIf Button7.Text = "Add_N" Then
            Try
                Dim r As DataRow
                r = DS.Labparticulars.NewRow
                ' RN ties the new particular to the loaded entry, so the next Sync can insert it
                ' without any further stamping.
                r.Item(1) = RN
                r.Item(2) = cmbTestHead.Text
                r.Item(3) = cmbSubtest.Text
                r.Item(4) = Result.Text
                DS.Labparticulars.Rows.Add(r)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Only the description is cleared, so several results can be entered in a row under the
        ' same heading and title.
        Result.Text = String.Empty
        cmbTestHead.Focus()
    End Sub
    Dim rind As Integer
    Dim pid As Integer
    Private Sub DataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Try
            rind = DataGridView1.CurrentRow.Index
            cmbTestHead.Text = DataGridView1.Item(0, rind).Value
            cmbSubtest.Text = DataGridView1.Item(1, rind).Value
            Result.Text = DataGridView1.Item(2, rind).Value
            ' Column 3 holds the particular's key, which Update mode finds with Rows.Find. The
            ' caption changes last, so any failure, such as no current row, leaves the mode as it
            ' was.
            pid = DataGridView1.Item(3, rind).Value
            Button7.Text = "Update"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The Button3 caption chooses between inserting and editing, and each path checks its own
    ''' permission member, refusing when it is 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "Save" Then
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            newentry()
            filltree()
        Else
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Editentry()
            filltree()
        End If
    End Sub
    ''' <summary>
    ''' Key given to the newly written entry, copied into RN and into every staged particular.
    ''' </summary>
    Dim SED As Integer
    Private Sub newentry()
        Try
            Dim R, r1 As DataRow
            R = DS.InvLAB.NewRow
            ' Column 1 receives G.od, the same value Load uses to filter InvLAB, so the new entry
            ' appears in the tree.
            R.Item(1) = G.od
            R.Item(2) = CMBName.Text
            R.Item(3) = LAddress.Text
            R.Item(4) = Lcity.Text
            R.Item(5) = Lpin.Text
            R.Item(6) = Lphone.Text
            R.Item(7) = Tnote.Text
            R.Item(8) = Tdate.Value.Date
            ' Column 8 keeps only the chosen date, while column 9 records the full time of
            ' creation.
            R.Item(9) = Now
            DS.InvLAB.Rows.Add(R)
            InvLABTableAdapter.Update(DS.InvLAB)
            ' The key is read only after the adapter has written the row, so it is whatever key
            ' the row holds after Update.
            SED = R.Item(0)
            RN = SED
            ' In Save mode the table holds only staged rows, because Button2 and the entry delete
            ' clear it; with three staged rows, all three receive SED.
            For Each r1 In DS.Labparticulars
                r1.Item(1) = SED
            Next
            ' Sync runs only once the entry row was saved.
            Sync()
            ' From here on Button3 edits this entry and Button7 adds particulars straight under
            ' RN.
            Button3.Text = "Update"
            Button7.Text = "Add_N"
        Catch ex As Exception
            ' The unsaved entry row leaves the table, so the tree does not list it.
            DS.InvLAB.RejectChanges()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Editentry()
        Try
            Dim r4 As DataRow
            Try
                ' Column 1 is left untouched, so an edited entry keeps its G.od link and creation
                ' time.
                r4 = DS.InvLAB.Rows.Find(RN)
                r4.Item(2) = CMBName.Text
                r4.Item(3) = LAddress.Text
                r4.Item(4) = Lcity.Text
                r4.Item(5) = Lpin.Text
                r4.Item(6) = Lphone.Text
                r4.Item(7) = Tnote.Text
                r4.Item(8) = Tdate.Value.Date
                InvLABTableAdapter.Update(DS.InvLAB)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            ' Because of Finally, staged particulars are still pushed even when the entry update
            ' above fails.
            Sync()
        End Try
    End Sub

    ''' <summary>
    ''' Sends pending adds, edits and deletes in Labparticulars: after a new entry is saved, and from
    ''' Editentry's Finally block, where the entry already has its key.
    ''' </summary>
    Private Sub Sync()
        Dim sFailureCount As Integer = 0
        Try
            ' The returned dictionary and the failure count are not read; only an exception from
            ' Synchronize is reported.
            Dim er As Collections.IDictionary = LabparticularsTableAdapter.Synchronize(DS.Labparticulars, sFailureCount)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Result_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Result.LostFocus
        ' ProperCase capitalises the first letter of each word and lowercases the rest, so "HIGH
        ' level" becomes "High Level".
        Result.Text = StrConv(Result.Text, VbStrConv.ProperCase)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Text = "Save"
        ' Clearing the staged particulars is needed because newentry stamps every row in this
        ' table with the new key.
        DS.Labparticulars.Clear()
        Button7.Text = "Add"
        Tdate.Value = Now
        clrf()
        cmbTestHead.SelectedIndex = -1
        cmbSubtest.SelectedIndex = -1
        Result.Text = String.Empty
    End Sub
    Private Sub resets()
        cmbTestHead.SelectedIndex = -1
        cmbSubtest.SelectedIndex = -1
        Result.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Clears only the entry fields; the particulars table and the mode captions are left as they
    ''' are.
    ''' </summary>
    Private Sub clrf()
        CMBName.Text = String.Empty
        LAddress.Text = String.Empty
        Lcity.Text = String.Empty
        Lpin.Text = String.Empty
        Lphone.Text = String.Empty
        Tnote.Text = String.Empty
        Tdate.Text = String.Empty
    End Sub
    Private Sub GEVisitHistory_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
        RN = e.Node.Tag
        Dim R As DataRow = DS.InvLAB.Rows.Find(RN)
        ' Labparticulars is filled with the particulars of this entry's key, so grid edits and
        ' Sync act on this entry.
        LabparticularsTableAdapter.Fill(DS.Labparticulars, RN)
        DataGridView1.DataSource = BindingSource3
        CMBName.Text = R.Item(2)
        LAddress.Text = R.Item(3)
        Lcity.Text = R.Item(4)
        Lpin.Text = R.Item(5)
        Lphone.Text = R.Item(6)
        Tnote.Text = R.Item(7)
        ' Setting the date fires Tdate_ValueChanged, which writes the picker text into Label10;
        ' the next line then replaces it with the node's long date text.
        Tdate.Value = R.Item(8)
        Label10.Text = GEVisitHistory.SelectedNode.Text
        Button3.Text = "Update"
        Button7.Text = "Add_N"
    End Sub

    Private Sub DataGridView1_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Try
            rind = DataGridView1.CurrentRow.Index
            cmbTestHead.Text = DataGridView1.Item(0, rind).Value
            cmbSubtest.Text = DataGridView1.Item(1, rind).Value
            Result.Text = DataGridView1.Item(2, rind).Value
            pid = DataGridView1.Item(3, rind).Value
            Button7.Text = "Update"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Delete only marks the row in memory, and an unsaved added row is removed outright; the
    ''' database changes only when Sync runs from Button3.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            rind = DataGridView1.CurrentRow.Index
            pid = DataGridView1.Item(3, rind).Value
            Dim R As DataRow = DS.Labparticulars.Rows.Find(pid)
            R.Delete()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub pviews()
        Dim R As DataRow
        PviewTableAdapter.Fill(DS.Pview, G.od)
        R = DS.Pview.Rows.Find(G.od)
        OPDIDL.Text = R.Item(0)
        ' The name label joins columns 2 and 3 with a single space.
        pn.Text = R.Item(2) & " " & R.Item(3)
        pci.Text = R.Item(5)
        pph.Text = R.Item(6)
        pdoc.Text = R.Item(7)
    End Sub

    Private Sub Tdate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdate.ValueChanged
        Label10.Text = Tdate.Text
    End Sub

    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
        ' A right-click first selects the node under the pointer, which fires AfterSelect and sets
        ' RN. A click on empty space clears the selection and shows no menu.
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        Dim node As TreeNode = Me.GEVisitHistory.GetNodeAt(e.X, e.Y)
        Me.GEVisitHistory.SelectedNode = node
        If node Is Nothing Then Exit Sub
        POP.Show(Me.GEVisitHistory, New Point(e.X, e.Y))
    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim a As Object
        ' The default button is No (DefaultButton2), so pressing Enter does not delete.
        Dim msgButt = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        a = MsgBox("Delete Record, YES, continue!!", msgButt, "")
        If a = MsgBoxResult.Yes Then
            ' The permission is checked only after the user confirms.
            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If
            Dim R As DataRow
            ' RN is the entry that was right-clicked, because MouseDown selected it. Only this row
            ' goes through the adapter; the particulars are only cleared in memory.
            R = DS.InvLAB.Rows.Find(RN)
            R.Delete()
            InvLABTableAdapter.Update(DS.InvLAB)
            filltree()
            Button3.Text = "Save"
            DS.Labparticulars.Clear()
            Button7.Text = "Add"
            Tdate.Value = Now
            clrf()
        End If
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user choice, so setting CMBName.Text while loading
    ''' an entry does not raise this prompt.
    ''' </summary>
    Private Sub CMBName_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBName.SelectionChangeCommitted
        Dim a As Object
        Dim msgButt = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        a = MsgBox("Value Fill From Template, YES, continue!!", msgButt, "")
        If a = MsgBoxResult.Yes Then
            Dim r As DataRow
            Dim LTID As Integer = CMBName.SelectedValue
            ' The selected value is a LabTemplate key; columns 2 to 5 supply address, city, pin
            ' and phone.
            r = DS.LabTemplate.Rows.Find(LTID)
            LAddress.Text = r.Item(2)
            Lcity.Text = r.Item(3)
            Lpin.Text = r.Item(4)
            Lphone.Text = r.Item(5)
        End If
    End Sub

    Private Sub Lpin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Lpin.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace reach the pin box; Char.IsNumber also
        ' accepts other Unicode numeric characters.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim a As Object
        Dim msgButt = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        a = MsgBox("Delete Record, YES, continue!!", msgButt, "")
        If a = MsgBoxResult.Yes Then
            Dim r As DataRow
            Dim LTID As Integer = CMBName.SelectedValue
            ' For an Integer, Nothing equals 0, so this check refuses a selected value of 0 as
            ' well as an empty selection converted to 0.
            If LTID = Nothing Then
                MsgBox("No Record Found !")
                Exit Sub
            End If
            ' The template chosen in CMBName is deleted through its adapter.
            r = DS.LabTemplate.Rows.Find(LTID)
            r.Delete()
            LabTemplateTableAdapter.Update(DS.LabTemplate)
            MsgBox("Record Successfully Deleted")
        End If
    End Sub

    Private Sub bttnPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPeriod.Click
        ' All five fields must be filled, each checked in turn, before the name is passed to
        ' Updater.
        If CMBName.Text = String.Empty Then
            MsgBox("Please Write Lab Name !!!")
            CMBName.Focus()
            Exit Sub
        End If
        If LAddress.Text = String.Empty Then
            MsgBox("Please Write Lab Address !!!")
            LAddress.Focus()
            Exit Sub
        End If
        If Lcity.Text = String.Empty Then
            MsgBox("Please Write City Name !!!")
            Lcity.Focus()
            Exit Sub
        End If
        If Lpin.Text = String.Empty Then
            MsgBox("Please Write City Pin Code !!!")
            Lpin.Focus()
            Exit Sub
        End If
        If Lphone.Text = String.Empty Then
            MsgBox("Please Write Lab Phone no. !!!")
            Lphone.Focus()
            Exit Sub
        End If

        ' G.UP is set to 7 before Updater's default instance is shown with the name.
        G.UP = 7
        Updater.Ename.Text = CMBName.Text
        Updater.Show()
    End Sub

    Private Sub CMBName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBName.LostFocus
        ' Leaving the name box moves focus straight to bttnPeriod.
        bttnPeriod.Focus()
    End Sub

    Private Sub Button6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.LostFocus
        ' Leaving Button6 moves focus to the note box.
        Tnote.Focus()
    End Sub
End Class
