''' <summary>
''' A form that records visits for the record whose key is G.od, showing its details at the top,
''' listing its saved visits by date in a tree, and keeping a grid of particulars (heading, title,
''' description) for the chosen visit. The captions of Button3 and Button7 serve as mode flags:
''' Button3 reads "Save" to insert a new visit or "Update" to edit the one in RN, and Button7 reads
''' "Add", "Add_N" or "Update" to pick how a particular is changed. Particulars change only in the
''' dataset until Sync runs after a visit save or update, while visit deletes reach the database at
''' once.
''' </summary>
Public Class SEExm
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' RN is the key of the current visit, set by the tree or by newentry; pid is the key of the
    ''' particular being edited or deleted; rind is the grid row it came from.
    ''' </summary>
    Dim RN, SED, rind, pid As Integer


    Private Sub SEExm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pviews()
        Me.FTdesignTableAdapter.Fill(Me.DS.FTdesign)
        Me.FHdesignTableAdapter.Fill(Me.DS.FHdesign)
        ' The titles follow the chosen heading through the relation the designer names; joined after
        ' the Fill, as Mono drops the relation while the headings are empty.
        Me.FHdesignFTdesignBindingSource.DataSource = Me.BindingSource1
        ' Only visits whose foreign key equals G.od are loaded, so the tree built later lists this
        ' record's visits alone.
        Me.SEHistoryDBTableAdapter.Fill(Me.DS.SEHistoryDB, G.od)

        ' Columns come from the designer only, and DataGridView1_DoubleClick and Button6 read
        ' cells 0 to 3 by position, so the column order must stay fixed.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = BindingSource3
        ' Heading and title each take a quarter of the grid width and the description takes half,
        ' laid side by side; for example, a 400 wide grid gives 100, 100 and 200, starting at
        ' PHeading.Left, +100 and +200.
        PHeading.Width = DataGridView1.Width / 4
        Ptitle.Width = DataGridView1.Width / 4
        Ptitle.Left = PHeading.Left + PHeading.Width
        PDesc.Width = DataGridView1.Width / 2
        PDesc.Left = Ptitle.Left + Ptitle.Width
        filltree()
        ' Selections are cleared after binding so nothing is preselected and Button7's empty-text
        ' checks make the user choose.
        PHeading.SelectedIndex = -1
        Ptitle.SelectedIndex = -1
        PDesc.Text = String.Empty
        PHeading.Focus()
    End Sub
    Private Sub PDesc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PDesc.LostFocus
        ' StrConv ProperCase capitalises each word, so "chest pain" becomes "Chest Pain".
        PDesc.Text = StrConv(PDesc.Text, VbStrConv.ProperCase)
    End Sub
    Private Sub PHnote_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PHnote.LostFocus
        PHnote.Text = StrConv(PHnote.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub pviews()

        Me.PviewTableAdapter.Fill(DS.Pview, G.od)
        ' Rows.Find needs a primary key on Pview; columns are then read by position, with columns
        ' 2 and 3 joined by a space into pn.
        Dim R As DataRow = DS.Pview.Rows.Find(G.od)
        OPDIDL.Text = R(0)
        pn.Text = R(2) & " " & R(3)
        pci.Text = R(5)
        pph.Text = R(6)
        pdoc.Text = R(7)


    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Label8.Text = DateTimePicker1.Text
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any caption other than "Save" takes the edit path, and each path is blocked when its
        ' permission flag equals 0.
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
            editentry()
            filltree()
        End If
    End Sub
    Private Sub Sync()
        Dim CI As Integer = 0
        Try
            Dim row1 As IDictionary

            ' Errors are shown in a message box and not rethrown, so the callers go on as if the
            ' push worked.
            row1 = Me.SEParticularTableAdapter.Synchronize(Me.DS.SEParticular, CI)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub newentry()

        Try

            Dim ro As DataRow = DS.SEHistoryDB.NewRow
            ro(1) = G.od
            ro(2) = PHnote.Text
            ro(3) = DateTimePicker1.Value.Date
            ' The row is added before Update so the adapter inserts it.
            DS.SEHistoryDB.Rows.Add(ro)


            Me.SEHistoryDBTableAdapter.Update(DS.SEHistoryDB)
            ' Column 0 is read after Update, so SED holds whatever key the adapter leaves in the
            ' row once it is saved.
            SED = ro(0)
            RN = SED
            Dim r As DataRow
            ' Particulars added in "Add" mode have no visit key yet; every row in SEParticular is
            ' stamped with the new key before Sync sends them.
            For Each r In DS.SEParticular
                r(1) = SED
            Next
            ' Sync runs only once the visit row was saved.
            Sync()
            Button3.Text = "Update"
            Button7.Text = "Add_N"

        Catch ex As Exception
            ' The unsaved visit row leaves the table, so the tree does not list it.
            DS.SEHistoryDB.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub editentry()
        Try

            ' RN must name a visit already in SEHistoryDB, or Find returns Nothing and the
            ' assignment throws into the message box.
            Try
                Dim R1 As DataRow = DS.SEHistoryDB.Rows.Find(RN)
                R1(2) = PHnote.Text
                R1(3) = DateTimePicker1.Value.Date
                Me.SEHistoryDBTableAdapter.Update(DS.SEHistoryDB)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            ' Finally makes Sync run even when the visit update failed, so particular changes are
            ' still sent.
            Sync()
        End Try

    End Sub
    Private Sub filltree()
        GEVisitHistory.Nodes.Clear()
        Dim tn As TreeNode
        Dim r As DataRow
        For Each r In DS.SEHistoryDB
            ' Format "D" gives the long date text, and the Tag keeps the visit key that
            ' AfterSelect reads back into RN.
            tn = New TreeNode(Format(CDate(r(3)), "D"))
            tn.Tag = r(0)
            GEVisitHistory.Nodes.Add(tn)
        Next
        GEVisitHistory.Focus()
    End Sub
    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect

        RN = e.Node.Tag
        Dim R As DataRow = DS.SEHistoryDB.Rows.Find(RN)

        ' Filling by RN replaces the grid with that visit's particulars, discarding unsent local
        ' ones.
        Me.SEParticularTableAdapter.Fill(DS.SEParticular, RN)
        DataGridView1.DataSource = BindingSource3
        PHnote.Text = R(2)
        DateTimePicker1.Value = R(3)

        Label8.Text = GEVisitHistory.SelectedNode.Text
        ' Selecting a saved visit switches both buttons into edit mode.
        Button3.Text = "Update"
        Button7.Text = "Add_N"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button3.Text = "Save"
        PHnote.Text = String.Empty
        DateTimePicker1.Value = Now
        ' Clear empties the local table only; nothing is removed from the database.
        DS.SEParticular.Clear()
        Button7.Text = "Add"
        PHeading.SelectedIndex = -1
        Ptitle.SelectedIndex = -1
        PDesc.Text = String.Empty
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If PHeading.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            PHeading.Focus()
            Exit Sub
        End If
        If Ptitle.Text = String.Empty Then
            MsgBox("Please Select Title !!!")
            Ptitle.Focus()
            Exit Sub
        End If
        If PDesc.Text = String.Empty Then
            MsgBox("Please Write Description !!!")
            PDesc.Focus()
            Exit Sub
        End If

        ' Rows made here lack column 1, which newentry fills once the visit has a key.
        If Button7.Text = "Add" Then
            Try
                Dim r1 As DataRow = DS.SEParticular.NewRow
                r1(2) = PHeading.Text
                r1(3) = Ptitle.Text
                r1(4) = PDesc.Text

                DS.SEParticular.Rows.Add(r1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If Button7.Text = "Update" Then
            Try
                ' pid comes from the last double-click or Button6 press, and the row changes only
                ' in the dataset until Sync.
                Dim r1 As DataRow = DS.SEParticular.Rows.Find(pid)
                r1(2) = PHeading.Text
                r1(3) = Ptitle.Text
                r1(4) = PDesc.Text

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' After an edit, Button7 goes back to "Add_N" when a saved visit is open and "Add"
            ' otherwise; the ElseIf keeps the Add_N branch from running in the same click.
            If Button3.Text = "Update" Then
                Button7.Text = "Add_N"
            Else
                Button7.Text = "Add"
            End If
        ElseIf Button7.Text = "Add_N" Then
            Try
                Dim r1 As DataRow = DS.SEParticular.NewRow
                ' In Add_N mode the visit already exists, so the new row takes RN directly.
                r1(1) = RN
                r1(2) = PHeading.Text
                r1(3) = Ptitle.Text
                r1(4) = PDesc.Text
                DS.SEParticular.Rows.Add(r1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        PDesc.Text = String.Empty
        PHeading.Focus()
    End Sub


    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Try
            ' Any error here, such as no current row, is swallowed and the fields stay as they
            ' were.
            rind = DataGridView1.CurrentRow.Index
            PHeading.Text = DataGridView1.Item(0, rind).Value
            Ptitle.Text = DataGridView1.Item(1, rind).Value
            PDesc.Text = DataGridView1.Item(2, rind).Value
            pid = DataGridView1.Item(3, rind).Value
            Button7.Text = "Update"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            rind = DataGridView1.CurrentRow.Index
            pid = DataGridView1.Item(3, rind).Value
            Dim ro As DataRow = DS.SEParticular.Rows.Find(pid)
            ' Delete marks a saved row for removal at the next Sync, or drops a row that was only
            ' added locally.
            ro.Delete()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' 1. Get the node at this point 
            Dim TargetNode As TreeNode = _
                 GEVisitHistory.GetNodeAt(e.X, e.Y)

            ' 2. Make that node the SelectedNode 
            GEVisitHistory.SelectedNode = TargetNode

            ' 3. If we're not on a node, quit this event 
            If (TargetNode Is Nothing) Then Exit Sub

            ' 4. Now display the context menu 
            POP.Show(GEVisitHistory, New Point(e.X, e.Y))
        End If
    End Sub


    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim style, msg
        style = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
        msg = MsgBox("Delete Record, YES, continue!!", style, "")
        ' The confirmation comes before the permission check, so a user without delete rights is
        ' asked first and then refused.
        If msg = vbYes Then


            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            End If



            Dim r As DataRow = DS.SEHistoryDB.Rows.Find(RN)
            r.Delete()

            ' The visit is removed from the database at once, but its particulars are only cleared
            ' locally below.
            Me.SEHistoryDBTableAdapter.Update(DS.SEHistoryDB)

            filltree()

            ' The form returns to new-visit mode, as Button5 does, minus clearing the heading,
            ' title and description.
            Button3.Text = "Save"
            PHnote.Text = String.Empty
            DateTimePicker1.Value = Now
            DS.SEParticular.Clear()
            Button7.Text = "Add"
        End If
    End Sub

    Private Sub Button6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.LostFocus
        ' Leaving Button6 always sends focus to the visit note field.
        PHnote.Focus()
    End Sub
End Class
