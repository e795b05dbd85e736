''' <summary>
''' Records ward-round visits for the admission whose key is in G.od. Load fills the lookup tables,
''' shows the patient header and lists that admission's visits in GEVisitHistory, each node's Tag
''' holding the visit key. Picking a node loads its notes and drug rows into the form, sets RN and
''' switches the Button3/Button7 captions to Update/Add_N. Those two captions act as the form's mode
''' flags: Button3 decides between inserting and editing the visit, and Button7 decides how a drug
''' row is added. Drug rows are edited only in DS.Adrugtreat until Sync pushes them after the visit
''' row is saved.
''' </summary>
Public Class RoundNotes
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' Key of the visit picked in the tree. Editentry, Add_N drug rows, visit delete and the report
    ''' all use it; it stays 0 until a node is picked.
    ''' </summary>
    Dim RN As Integer
    ''' <summary>
    ''' Key of the visit row just inserted by Newenntry, copied into the drug rows before Sync.
    ''' </summary>
    Dim SED As Integer
    Dim rind As Integer
    ''' <summary>
    ''' Key of the drug row taken from hidden grid column 6; Update mode in Button7 and the drug
    ''' delete look it up with Rows.Find.
    ''' </summary>
    Dim pid As Integer
    Dim sFunctions As New ClsFunctions

    ''' <summary>
    ''' Clears the drug entry boxes and every note box when the form closes.
    ''' </summary>
    Private Sub RoundNotes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        resets()
        Dnote.Text = String.Empty
        DType.SelectedIndex = -1
        Dosee.Text = String.Empty
        Methode.Text = String.Empty
        Dayse.Text = String.Empty
        tsym.Text = String.Empty
        texm.Text = String.Empty
        tgna.Text = String.Empty
        tasses.Text = String.Empty
        tplan.Text = String.Empty
    End Sub

    Private Sub RoundNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.FDrugCategaryTableAdapter.Fill(Me.DS.FDrugCategary)
        Me.FDDrugHeadTableAdapter.Fill(Me.DS.FDDrugHead)
        Me.FDTDrugTypeTableAdapter.Fill(Me.DS.FDTDrugType)
        ' The drugs follow the chosen category and the types the chosen drug, through the relations the
        ' designer names. They are joined after the Fill: Mono drops those while the list above is empty.
        Me.BindingSource1.DataSource = Me.BindingSource6
        Me.BindingSource7.DataSource = Me.BindingSource1

        ' pviews reads G.od, so the admission must be set before the form loads.
        pviews()

        Me.TemplateTableAdapter.Fill(Me.DS.Template)
        Me.DocDBTableAdapter.Fill(Me.DS.DocDB)
        ' Only the visits of admission G.od are loaded, and filltree below builds its nodes from
        ' them.
        Me.AtreatDBTableAdapter.Fill(Me.DS.AtreatDB, G.od)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = BindingSource3
        ' settxt sizes the entry boxes from the grid's column widths and runs while the second tab
        ' is selected; the form then opens on the first tab.
        TabControl1.SelectedIndex = 1
        settxt()
        TabControl1.SelectedIndex = 0
        filltree()
        Idoc.Focus()

    End Sub
    Private Sub filltree()
        Dim tn As TreeNode
        GEVisitHistory.Nodes.Clear()
        For Each dr As DataRow In DS.AtreatDB
            ' Column 3, the visit date, is shown as a long date ("D"), and column 0, the row key,
            ' goes in Tag for AfterSelect. Nodes follow the table's row order, one per row.
            tn = New TreeNode(Format(CDate(dr(3)), "D"))
            tn.Tag = dr(0)
            GEVisitHistory.Nodes.Add(tn)
        Next
        GEVisitHistory.Focus()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' All six drug fields are required. Each check shows the same message and focuses the
        ' empty box, so the first empty field in this order wins.
        If FDName.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            FDName.Focus()
            Exit Sub
        End If

        If DType.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            DType.Focus()
            Exit Sub
        End If

        If Dosee.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            Dosee.Focus()
            Exit Sub
        End If

        If Methode.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            Methode.Focus()
            Exit Sub
        End If

        If Dayse.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            Dayse.Focus()
            Exit Sub
        End If

        If Instructionse.Text = String.Empty Then
            MsgBox("Please Select Heading !!!")
            Instructionse.Focus()
            Exit Sub
        End If


        ' These checks run in order, so their order matters. Update resets the caption only after
        ' the Add check has run, and the Add_N check is its ElseIf. Moving the Add block below the
        ' Update block would add a duplicate row.
        If Button7.Text = "Add" Then

            Dim NewRow As DataRow
            Try

                ' In Add mode (a visit not yet saved) column 1, the visit key, stays empty;
                ' Newenntry writes it into every drug row once the visit has its key.
                NewRow = DS.Adrugtreat.NewRow

                NewRow(2) = FDName.Text
                NewRow(3) = DType.Text
                NewRow(4) = Dosee.Text
                NewRow(5) = Methode.Text
                NewRow(6) = Dayse.Text
                NewRow(7) = Instructionse.Text

                DS.Adrugtreat.Rows.Add(NewRow)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        If Button7.Text = "Update" Then
            Dim rowToUpdate As DataRow
            Try

                ' If no row has key pid, Find gives Nothing, and the assignment below throws into
                ' the Catch, so only the message appears.
                rowToUpdate = DS.Adrugtreat.Rows.Find(pid)

                rowToUpdate(2) = FDName.Text
                rowToUpdate(3) = DType.Text
                rowToUpdate(4) = Dosee.Text
                rowToUpdate(5) = Methode.Text
                rowToUpdate(6) = Dayse.Text
                rowToUpdate(7) = Instructionse.Text

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Goes back to the add mode that fits the visit: Add_N when an existing visit is open
            ' (Button3 reads Update), otherwise Add.
            If Button3.Text = "Update" Then
                Button7.Text = "Add_N"
            Else
                Button7.Text = "Add"
            End If
        ElseIf Button7.Text = "Add_N" Then
            Dim NewRow As DataRow
            Try
                NewRow = DS.Adrugtreat.NewRow
                ' The visit already exists here, so the drug row gets its key RN straight away.
                NewRow(1) = RN
                NewRow(2) = FDName.Text
                NewRow(3) = DType.Text
                NewRow(4) = Dosee.Text
                NewRow(5) = Methode.Text
                NewRow(6) = Dayse.Text
                NewRow(7) = Instructionse.Text

                DS.Adrugtreat.Rows.Add(NewRow)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' Only the drug name selection and the instructions are cleared; the other entry boxes
        ' keep their values for the next row.
        resets()
        Instructionse.Text = String.Empty
        FDName.Focus()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        Try
            ' Copies the six visible cells of the current row into the entry boxes and switches
            ' Button7 to Update. Any failure, such as no current row or a null cell, is swallowed
            ' without a message: fields copied before it stay filled and the mode does not change.
            rind = DataGridView1.CurrentRow.Index
            FDName.Text = DataGridView1.Item(0, rind).Value
            DType.Text = DataGridView1.Item(1, rind).Value
            Dosee.Text = DataGridView1.Item(2, rind).Value
            Methode.Text = DataGridView1.Item(3, rind).Value
            Dayse.Text = DataGridView1.Item(4, rind).Value
            Instructionse.Text = DataGridView1.Item(5, rind).Value
            pid = DataGridView1.Item(6, rind).Value

            Button7.Text = "Update"
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same six required notes as bttnPeriod. Each failure also selects the first tab, where
        ' these boxes are, so the focused box can be seen.
        If tsym.Text = String.Empty Then
            MsgBox("Please Write Note of Symptoms !!!")
            tsym.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If texm.Text = String.Empty Then
            MsgBox("Please Write Note of Examination !!!")
            texm.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tgna.Text = String.Empty Then
            MsgBox("Please Write Note of General Nursing Advoice !!!")
            tgna.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tasses.Text = String.Empty Then
            MsgBox("Please Write Note of Assessments !!!")
            tasses.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tplan.Text = String.Empty Then
            MsgBox("Please Write Note of future Plan !!!")
            tplan.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If Dnote.Text = String.Empty Then
            MsgBox("Please Write Notes of Treats !!!")
            Dnote.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        ' The caption picks the action. Save needs permission A and inserts a visit, any other
        ' caption needs E and edits visit RN. A zero flag blocks it, and on success the tree is
        ' rebuilt from the dataset.
        If Button3.Text = "Save" Then
            If Pr.A = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            Else
                Newenntry()

                filltree()
            End If
        Else
            If Pr.E = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            Else
                Editentry()
                filltree()
            End If
        End If
    End Sub
    Private Sub Newenntry()
        Dim NewRow As DataRow
        Dim NewRow2 As DataRow
        Dim stored As Boolean = False
        Try


            NewRow = DS.AtreatDB.NewRow


            ' The new visit belongs to admission G.od. Column 3 keeps only the date part of the
            ' picker, dropping the time.
            NewRow(1) = G.od
            NewRow(2) = Dnote.Text
            NewRow(3) = DateTimePicker1.Value.Date
            NewRow(4) = tsym.Text
            NewRow(5) = texm.Text
            NewRow(6) = tgna.Text
            NewRow(7) = tasses.Text
            NewRow(8) = tplan.Text
            NewRow(9) = Idoc.Text

            DS.AtreatDB.Rows.Add(NewRow)
            AtreatDBTableAdapter.Update(DS.AtreatDB)

            ' Column 0 is read only after Update has run. Its value then becomes the visit key of
            ' every row in Adrugtreat, including rows that already held another key.
            SED = NewRow(0)

            For Each NewRow2 In DS.Adrugtreat
                NewRow2(1) = SED
            Next
            stored = True


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Drug changes are pushed only once the visit row is stored and its key is set on them.
            If stored Then
                Sync()
            End If
        End Try

    End Sub

    Private Sub Editentry()
        Try

            Dim rowToUpdate As DataRow
            Try

                ' Edits the visit picked in the tree (RN). Unlike Newenntry, Sync runs in the
                ' outer Finally even when this update fails.
                rowToUpdate = DS.AtreatDB.Rows.Find(RN)

                rowToUpdate(2) = Dnote.Text
                rowToUpdate(3) = DateTimePicker1.Value.Date
                rowToUpdate(4) = tsym.Text
                rowToUpdate(5) = texm.Text
                rowToUpdate(6) = tgna.Text
                rowToUpdate(7) = tasses.Text
                rowToUpdate(8) = tplan.Text
                rowToUpdate(9) = Idoc.Text

                AtreatDBTableAdapter.Update(DS.AtreatDB)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            Sync()
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Button3.Text = "Save"
        ' Clear drops the drug rows from the dataset without marking them deleted, so the next
        ' Sync removes nothing from the database for them.
        DS.Adrugtreat.Clear()
        resets()
        Dnote.Text = String.Empty
        tsym.Text = String.Empty
        texm.Text = String.Empty
        tgna.Text = String.Empty
        tasses.Text = String.Empty
        tplan.Text = String.Empty
        ' A chosen visit put its date in the picker; a new visit starts on today.
        DateTimePicker1.Value = Now
        Label18.Text = DateTimePicker1.Text
        Button7.Text = "Add"
        TabControl1.SelectedIndex = 0
        tsym.Focus()
    End Sub
    Private Sub Sync()
        Dim Drugsconflicts As IDictionary
        Dim limit As Integer
        limit = 0

        Try
            ' Pushes the pending inserts, edits and deletes of DS.Adrugtreat through the adapter's
            ' Synchronize with a limit of 0. An error is only shown, so the caller goes on.
            Drugsconflicts = AdrugtreatTableAdapter.Synchronize(DS.Adrugtreat, limit)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
    Private Sub resets()

        ' Clears only the drug name selection; callers clear the other boxes themselves.
        FDName.SelectedIndex = -1

    End Sub

    Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
        RN = e.Node.Tag

        ' The node's Tag is the AtreatDB key set in filltree, so Find locates the visit loaded in
        ' Load. Any null column read below would throw, since the values are assigned directly.
        Dim Drow As DataRow = DS.AtreatDB.Rows.Find(RN)

        ' Loads only the drug rows of visit RN, and the grid is rebound to show them.
        AdrugtreatTableAdapter.Fill(DS.Adrugtreat, RN)
        DataGridView1.DataSource = BindingSource3

        Dnote.Text = Drow(2)
        DateTimePicker1.Value = CDate(Drow(3))
        tsym.Text = Drow(4)
        texm.Text = Drow(5)
        tgna.Text = Drow(6)
        tasses.Text = Drow(7)
        tplan.Text = Drow(8)
        Idoc.Text = Drow(9)
        Label18.Text = Me.GEVisitHistory.SelectedNode.Text
        ' Puts the form in edit mode: Save becomes Update, and new drug rows get key RN through
        ' Add_N.
        Button3.Text = "Update"
        Button7.Text = "Add_N"
    End Sub

    ''' <summary>
    ''' ProperCase raises the first letter of each word and lowers the rest, so "twice daily"
    ''' becomes "Twice Daily". This handler has no Handles clause, so nothing in this class attaches
    ''' it.
    ''' </summary>
    Private Sub Instructionse_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Instructionse.Text = StrConv(Instructionse.Text, VbStrConv.ProperCase)
    End Sub
    Private Sub Dnote_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dnote.LostFocus
        Dnote.Text = StrConv(Dnote.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub tplan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tplan.LostFocus
        tplan.Text = StrConv(tplan.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try
            rind = DataGridView1.CurrentRow.Index
            pid = DataGridView1.Item(6, rind).Value

            ' Delete marks a loaded row deleted, or removes a row added since the last save. The
            ' database changes only at the next Sync.
            Dim rowdel As DataRow = DS.Adrugtreat.Rows.Find(pid)
            rowdel.Delete()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub bttnPeriod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bttnPeriod.Click
        If tsym.Text = String.Empty Then
            MsgBox("Please Write Note of Symptoms !!!")
            tsym.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If texm.Text = String.Empty Then
            MsgBox("Please Write Note of Examination !!!")
            texm.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tgna.Text = String.Empty Then
            MsgBox("Please Write Note of General Nursing Advoice !!!")
            tgna.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tasses.Text = String.Empty Then
            MsgBox("Please Write Note of Assessments !!!")
            tasses.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If tplan.Text = String.Empty Then
            MsgBox("Please Write Note of Assessments !!!")
            tplan.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        If Dnote.Text = String.Empty Then
            MsgBox("Please Write Notes of Treats !!!")
            Dnote.Focus()
            TabControl1.SelectedIndex = 0
            Exit Sub
        End If

        ' Runs the same note checks as Button3 but saves nothing here. It sets UP to 3 on the
        ' shared G, then opens Updater modally, so this method returns only after Updater closes.
        G.UP = 3

        Updater.ShowDialog()

    End Sub
    Private Sub Tempcombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tempcombo.LostFocus
        ' Leaving the template combo moves focus to bttnPeriod.
        bttnPeriod.Focus()
    End Sub
    Private Sub Tempcombo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tempcombo.SelectionChangeCommitted
        Dim InvMsg As String
        Dim box As Object
        Dim response2 As Object
        InvMsg = "Value Fill From Template, YES, continue!!"
        ' Critical icon with Yes/No buttons, with No as the default, so pressing Enter does not
        ' overwrite the notes.
        box = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        response2 = MsgBox(InvMsg, box, "")
        If response2 = vbYes Then
            Dim Trow As DataRow
            Dim Tpid As Integer
            Tpid = Tempcombo.SelectedValue

            ' Template columns 2 to 7 replace the five note boxes and the treatment note,
            ' overwriting whatever was typed.
            Trow = DS.Template.Rows.Find(Tpid)

            tsym.Text = Trow(2)
            texm.Text = Trow(3)
            tgna.Text = Trow(4)
            tasses.Text = Trow(5)
            tplan.Text = Trow(6)
            Dnote.Text = Trow(7)

        End If

    End Sub
    Private Sub settxt()
        ' Lines the entry boxes up under the grid, left to right in column order from FDName.Left,
        ' each as wide as its column. Example: FDName.Left 10 with widths 100 and 80 gives
        ' DType.Left 110 and Dosee.Left 190.
        FDName.Width = DataGridView1.Columns(0).Width
        DType.Width = DataGridView1.Columns(1).Width
        DType.Left = FDName.Left + FDName.Width
        Dosee.Width = DataGridView1.Columns(2).Width
        Dosee.Left = DType.Left + DType.Width
        Methode.Width = DataGridView1.Columns(3).Width
        Methode.Left = Dosee.Left + Dosee.Width
        Dayse.Width = DataGridView1.Columns(4).Width
        Dayse.Left = Methode.Left + Methode.Width
        Instructionse.Width = DataGridView1.Columns(5).Width
        Instructionse.Left = Dayse.Left + Dayse.Width
    End Sub
    Private Sub pviews()
        Dim Drow As DataRow
        ' APview is keyed by the admission id, so Find(G.od) needs the row just filled; the labels
        ' read it directly. The patient name joins columns 3 and 4 with a space.
        Me.APviewTableAdapter.Fill(Me.DS.APview, G.od)
        Drow = DS.APview.Rows.Find(G.od)

        LAID.Text = Drow(0)
        OPDIDL.Text = Drow(1)
        pn.Text = Drow(3) & " " & Drow(4)
        pdoc.Text = Drow(8)
        LBED.Text = Drow(9)
        Dign.Text = Drow(10)
        Lward.Text = Drow(11)
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Keeps the header label in step with the picker; AfterSelect later overwrites it with the
        ' node's long-date text.
        Label18.Text = DateTimePicker1.Text
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The report reads the visit and admission from the shared G, so both are set before the
        ' viewer opens; with no visit picked, RN is still 0.
        G.Rnd = RN
        G.od = LAID.Text
        sFunctions.setReportViewer("Roundvst")
    End Sub

    Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown

        ' A right click first selects the node under the pointer, which fires AfterSelect and
        ' loads that visit, so the menu acts on it. A click on empty space clears the selection
        ' and shows no menu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim choosen As TreeNode = GEVisitHistory.GetNodeAt(e.X, e.Y)
            GEVisitHistory.SelectedNode = choosen
            If choosen Is Nothing Then
                Exit Sub
            End If

            POP.Show(GEVisitHistory, New Point(e.X, e.Y))
        End If

    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click

        Dim InvMsg As String
        Dim box As Object
        Dim response2 As Object
        InvMsg = "Delete Record, YES, continue!!"
        box = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        response2 = MsgBox(InvMsg, box, "")
        If response2 = vbYes Then
            ' The D permission is checked only after the user confirms.
            If Pr.D = 0 Then
                MsgBox("User Doesnot Allowed")
                Exit Sub
            Else
                ' Only the visit row is deleted and saved. Adrugtreat is then cleared in the
                ' dataset without marking its rows deleted, so no drug rows are removed from the
                ' database here. The form is reset the same way as in Button5.
                Dim rowdel As DataRow = DS.AtreatDB.Rows.Find(RN)
                rowdel.Delete()
                AtreatDBTableAdapter.Update(DS.AtreatDB)
                filltree()

                Button3.Text = "Save"
                DS.Adrugtreat.Clear()
                resets()
                Dnote.Text = String.Empty
                tsym.Text = String.Empty
                texm.Text = String.Empty
                tgna.Text = String.Empty
                tasses.Text = String.Empty
                tplan.Text = String.Empty
                DateTimePicker1.Value = Now
                Label18.Text = DateTimePicker1.Text
                Button7.Text = "Add"
                TabControl1.SelectedIndex = 0
                tsym.Focus()
            End If

        End If


    End Sub

    Private Sub Tempcombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tempcombo.SelectedIndexChanged


    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Dim InvMsg As String
        Dim box As Object
        Dim response2 As Object
        InvMsg = "Delete Record, YES, continue!!"
        box = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        response2 = MsgBox(InvMsg, box, "")
        If response2 = vbYes Then

            Dim Tpid As Integer
            Dim Trow As DataRow
            ' With nothing selected, SelectedValue is Nothing, which converts to 0, so the "No
            ' Record Found" branch handles that case.
            Tpid = Tempcombo.SelectedValue

            If Tpid = 0 Then
                MsgBox("No Record Found !")
                Exit Sub
            End If

            Trow = DS.Template.Rows.Find(Tpid)
            Trow.Delete()
            ' Deleting the template is saved at once, unlike the drug rows, which wait for Sync.
            TemplateTableAdapter.Update(DS.Template)
            MsgBox("Record Successfully Deleted")

        End If
    End Sub
End Class
