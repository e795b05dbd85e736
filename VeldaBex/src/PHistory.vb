' Shows one patient's history entries as a tree of dates, filtered by G.od, and edits the heading,
' title and description rows of the chosen entry. Picking a node in GEVisitHistory stores the
' entry key in RN and loads that entry's Particular rows into the grid. Button7 adds or changes
' those rows in the DataSet only. Button3 then saves the entry itself through Newenntry or
' Editentry, and both end in Sync, which passes DS.Particular to its adapter. Adding, editing and
' deleting each check a flag on Pr first, where zero refuses the action.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class PHistory
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' rind is the grid's current row index; pid is the Particular key read from grid column 3 and
    ''' used by the update and delete paths.
    ''' </summary>
    Dim rcount, rind, pid As Integer
    ''' <summary>
    ''' RN is the key of the entry picked in the tree; SED receives the key of an entry just saved
    ''' as new.
    ''' </summary>
    Dim SED, RN As Integer
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Disposing closes the form, so the FormClosed handler still clears the inputs.
        Me.Dispose()
    End Sub
    Private Sub PHistory_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        resets()
    End Sub
    Private Sub PHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pviews()
        FTdesignTableAdapter.Fill(DS.FTdesign)
        FHdesignTableAdapter.Fill(DS.FHdesign)
        ' The titles follow the chosen heading through the relation the designer names; joined after
        ' the Fill, as Mono drops the relation while the headings are empty.
        FHdesignFTdesignBindingSource.DataSource = BindingSource1
        PHistoryDBTableAdapter.Fill(DS.PHistoryDB, G.od)
        DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.BindingSource3

        ' Splits the grid width a quarter, a quarter and a half so the three inputs sit over the
        ' grid columns; a width of 800 gives 200, 200 and 400, with Ptitle starting 200 past
        ' PHeading.
        PHeading.Width = DataGridView1.Width / 4
        Ptitle.Width = DataGridView1.Width / 4
        Ptitle.Left = PHeading.Left + PHeading.Width
        PDesc.Width = DataGridView1.Width / 2
        PDesc.Left = Ptitle.Left + Ptitle.Width
        filltree()
        resets()
        PHeading.Focus()
    End Sub
    Private Sub filltree()
        GEVisitHistory.Nodes.Clear()
        Dim tn As TreeNode
        For Each r As DataRow In DS.PHistoryDB
            ' Node text is column 3 in long date form; the Tag keeps the column 0 key that
            ' AfterSelect reads back into RN.
            tn = New TreeNode(Format(CType(r(3), DateTime), "D"))
            tn.Tag = r(0)
            GEVisitHistory.Nodes.Add(tn)
            ' Set inside the loop, so Button3 switches to Update only when at least one entry
            ' exists.
            Button3.Text = "Update"
        Next
        GEVisitHistory.Focus()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Fields are checked in screen order, and focus goes to the first empty one.
        If PHeading.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            PHeading.Focus()
            Exit Sub
        ElseIf Ptitle.Text = String.Empty Then
            MsgBox("Please Select Title !!!")
            Ptitle.Focus()
            Exit Sub
        ElseIf PDesc.Text = String.Empty Then
            MsgBox("Please Write Description !!!")
            PDesc.Focus()
            Exit Sub
        End If
        If Button7.Text = "Add" Then
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
            Else
                Try
                    Dim dr As DataRow = DS.Particular.NewRow
                    'PHistoryID
                    dr(1) = RN
                    'heading
                    dr(2) = PHeading.Text
                    'title
                    dr(3) = Ptitle.Text
                    'desc
                    dr(4) = PDesc.Text
                    DS.Particular.Rows.Add(dr)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        If Button7.Text = "Update" Then
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
            Else
                Try
                    ' If pid has no row, Find returns Nothing, and the exception from the next
                    ' line is shown as a message.
                    Dim RowX As DataRow = DS.Particular.Rows.Find(pid)
                    'heading
                    RowX(2) = PHeading.Text
                    'title
                    RowX(3) = Ptitle.Text
                    'desc
                    RowX(4) = PDesc.Text
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Reached even after a failed update, so the form returns to adding.
                Button7.Text = "Add"
            End If
        End If
        ' Inputs are cleared on every path that passes validation, including a refused permission.
        PHeading.SelectedIndex = -1
        Ptitle.SelectedIndex = -1
        PDesc.Text = String.Empty
        PHeading.Focus()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Save inserts the entry and rebuilds the tree so the new date appears; otherwise the
        ' entry RN is edited.
        If Button3.Text = "Save" Then
            Newenntry()
            MsgBox("Record Successfully saved")
            Button3.Text = "Update"
            filltree()
        Else
            Editentry()
            MsgBox("Record Updated")
        End If
        ' After either path, the main window's tree at that nested position is replaced by one
        ' node showing the picked date, so that node path must exist.
        Dim tn As New TreeNode(DateTimePicker1.Value.Date)
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Clear()
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(tn)
        tn.ImageIndex = 9
        tn.SelectedImageIndex = 9
        tn.ForeColor = Color.MidnightBlue
    End Sub
    Private Sub Newenntry()
        Try
            Dim dr As DataRow = DS.PHistoryDB.NewRow
            ' Column 1 takes G.od, column 2 the note and column 3 the date text.
            dr(1) = G.od        'opd
            dr(2) = PHnote.Text
            dr(3) = DateTimePicker1.Text    'date
            DS.PHistoryDB.Rows.Add(dr)
            PHistoryDBTableAdapter.Update(DS.PHistoryDB)
            ' Column 0 is read back after the adapter Update; every Particular row is then pointed
            ' at that key, including rows added before the entry existed.
            SED = dr(0)
            For Each a As DataRow In DS.Particular
                a(1) = SED
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs in Finally, so Particular rows are sent even when the entry save fails.
            Sync()
        End Try
    End Sub
    Private Sub Editentry()
        Try
            ' RN comes from the last tree selection; with no selection, Find fails and the error
            ' is shown.
            Dim RowX As DataRow = DS.PHistoryDB.Rows.Find(RN)
            RowX(2) = PHnote.Text
            RowX(3) = DateTimePicker1.Text      'date
            PHistoryDBTableAdapter.Update(DS.PHistoryDB)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Sync()
        End Try
    End Sub
    Private Sub Sync()
        Dim a As Integer
        a = 0
        Try
            ' Any failure here is shown and otherwise ignored.
            Dim FI As IDictionary = ParticularTableAdapter.Synchronize(DS.Particular, a)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Try
            ' Grid columns 0 to 3 are heading, title, description and key; errors such as no
            ' current row are swallowed silently.
            rind = DataGridView1.CurrentRow.Index
            PHeading.Text = DataGridView1.Item(0, rind).Value
            Ptitle.Text = DataGridView1.Item(1, rind).Value
            PDesc.Text = DataGridView1.Item(2, rind).Value
            pid = DataGridView1.Item(3, rind).Value
            Button7.Text = "Update"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PDesc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PDesc.LostFocus
        ' Leaving the box rewrites the text in proper case, as "chest pain" becomes "Chest Pain".
        PDesc.Text = StrConv(PDesc.Text, VbStrConv.ProperCase)
    End Sub
    Private Sub PHnote_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PHnote.LostFocus
        PHnote.Text = StrConv(PHnote.Text, VbStrConv.ProperCase)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button7.Text = "Add"
        resets()
    End Sub
    Private Sub resets()
        ' SelectedIndex -1 leaves both lists with no choice.
        PHeading.SelectedIndex = -1
        Ptitle.SelectedIndex = -1
        PDesc.Text = ""
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            rind = DataGridView1.CurrentRow.Index
            pid = DataGridView1.Item(3, rind).Value
            Dim row As DataRow = DS.Particular.Rows.Find(pid)
            ' The row is only marked deleted in the DataSet; this handler writes nothing to the
            ' database.
            row.Delete()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub pviews()
        PviewTableAdapter.Fill(DS.Pview, G.od)
        Dim dt As DataRow
        ' Needs a primary key on Pview; if G.od has no row, dt is Nothing and the next line
        ' throws.
        dt = DS.Pview.Rows.Find(G.od)
        OPDIDL.Text = dt(0)
        ' The name is columns 2 and 3 joined by a space.
        pn.Text = dt(2) & " " & dt(3)
        pci.Text = dt(5)
        pph.Text = dt(6)
        pdoc.Text = dt(7)
    End Sub
    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
        RN = e.Node.Tag
        Dim hrow As DataRow
        hrow = DS.PHistoryDB.Rows.Find(RN)
        ' Loads the Particular rows that belong to the picked entry.
        Me.ParticularTableAdapter.Fill(Me.DS.Particular, RN)
        PHnote.Text = hrow(2)
        ' A picked entry is edited, also after a delete has put the form back to a new entry.
        Button3.Text = "Update"
    End Sub
    Private Sub GEVisitHistory_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GEVisitHistory.LostFocus
    End Sub
    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click selects the node under the pointer before the menu opens, so
            ' AfterSelect sets RN for the delete; clicking empty space opens no menu.
            Dim tn As TreeNode = Me.GEVisitHistory.GetNodeAt(e.X, e.Y)
            Me.GEVisitHistory.SelectedNode = tn
            If tn Is Nothing Then Exit Sub
            Me.POP.Show(Me.GEVisitHistory, New Point(e.X, e.Y))
        End If
    End Sub
    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
        Dim ret, flags
        ' DefaultButton2 makes No the default answer.
        flags = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        ret = MsgBox("Delete Record, YES, continue!!", flags, "")
        If ret = MsgBoxResult.Yes Then
            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            Else
                ' Unlike row deletes in the grid, deleting an entry is written to the database at
                ' once.
                Dim row As DataRow = DS.PHistoryDB.Rows.Find(RN)
                row.Delete()
                PHistoryDBTableAdapter.Update(DS.PHistoryDB)
                ' The tree is rebuilt from the remaining rows and the shown entries are cleared; the
                ' form goes back to a new entry.
                filltree()
                Button7.Text = "Add"
                Button3.Text = "Save"
                PHnote.Text = String.Empty
                DS.Particular.Clear()
                resets()
                PHeading.Focus()
            End If
        End If
    End Sub
    Private Sub Button4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.LostFocus
        ' Leaving Button4 sends focus to the note box.
        PHnote.Focus()
    End Sub
End Class
