''' <summary>
''' Records treatment visits: each visit is a TreatDB row with notes, date and diagnosis, and it
''' owns drug lines in DrugsTreatDB that are shown in the grid. Loading fills the lookup tables, the
''' header labels and the visit list for G.od, then builds the tree. Selecting a node sets RN and
''' loads that visit's drug lines. Button7 adds or edits drug lines in the dataset only, and they
''' reach the database when Button3 saves or updates the visit and calls Sync. The captions of
''' Button3 and Button7 hold the form's mode, and New and Delete reset both.
''' </summary>
Public Class ptreat
	Dim G As New glob
	Dim Pr As New Permission
	''' <summary>
	''' Key of the visit picked in the tree; Editentry, Add_N lines, the delete menu and the report
	''' all act on it.
	''' </summary>
	Dim RN As Integer
	''' <summary>
	''' Key read from the newly inserted visit row, stamped into the drug lines before they are
	''' synchronized.
	''' </summary>
	Dim SED As Integer
	Dim rind As Integer
	''' <summary>
	''' Key of the drug line chosen by double-click or Button6; Update mode finds its row by this
	''' value.
	''' </summary>
	Dim pid As Integer
    Dim sFunctions As New ClsFunctions

	Private Sub ptreat_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		Me.Dnote.Text = String.Empty
		Me.Dig.Text = String.Empty
		' Index -1 leaves no drug type selected.
		Me.DType.SelectedIndex = -1
		Me.txtDoes.Text = String.Empty
		Me.txtMethode.Text = String.Empty
		Me.txtDays.Text = String.Empty
	End Sub

	Private Sub ptreat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Button8 and Button4 set G.UP before opening other views, so it starts at 0 here.
		G.UP = 0
		Me.DignosisMasterTableAdapter.Fill(Me.DS.DignosisMaster)

        Me.FDrugCategaryTableAdapter.Fill(Me.DS.FDrugCategary)

        Me.FDDrugHeadTableAdapter.Fill(Me.DS.FDDrugHead)

        Me.FDTDrugTypeTableAdapter.Fill(Me.DS.FDTDrugType)
        ' The drugs follow the chosen category and the types the chosen drug, through the relations the
        ' designer names. They are joined after the Fill: Mono drops those while the list above is empty.
        Me.BindingSource5.DataSource = Me.BindingSource4
        Me.BindingSource1.DataSource = Me.BindingSource5

        pviews()
		' Filled before filltree, which builds its nodes from this table.
		Me.TreatDBTableAdapter.Fill(Me.DS.TreatDB, G.od)
		' Only the designer columns show; DoubleClick and Button6 read cells by index 0 to 6, so
		' the column order must stay as it is.
		Me.DataGridView1.AutoGenerateColumns = False
		Me.DataGridView1.DataSource = Me.BindingSource3
		filltree()
	End Sub
	Private Sub filltree()
		Me.GEVisitHistory.Nodes.Clear()
		Dim Node As TreeNode
		For Each Row As DataRow In DS.TreatDB
			' Node text is the visit date (column 3) in long date form; Tag holds key column 0,
			' which AfterSelect reads back as RN.
			Node = New TreeNode(Format(CDate(Row(3)), "D"))
			Node.Tag = Row(0)
			GEVisitHistory.Nodes.Add(Node)
		Next
		GEVisitHistory.Focus()
	End Sub
	Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
		' The six fields are checked in order, and focus goes to the first empty one.
		If Me.FDName.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.FDName.Focus()
			Exit Sub
		End If
		If Me.DType.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.DType.Focus()
			Exit Sub
		End If
		If Me.txtDoes.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.txtDoes.Focus()
			Exit Sub
		End If
		If Me.txtMethode.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.txtMethode.Focus()
			Exit Sub
		End If
		If Me.txtDays.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.txtDays.Focus()
			Exit Sub
		End If
		If Me.txtInstructions.Text = String.Empty Then
			MsgBox("Please Select Heading !!!")
			Me.txtInstructions.Focus()
			Exit Sub
		End If
		' Button7's caption is the drug-line mode: "Add" for an unsaved visit, "Update" to edit
		' the row keyed by pid, "Add_N" to add to the selected visit RN. The Add check must stay
		' before Update, because Update sets the caption back to an add mode.
		If Button7.Text = "Add" Then
			Try
				Dim Nr As DataRow
				Nr = DS.DrugsTreatDB.NewRow
				' Column 1, the visit key, stays empty because an unsaved visit has none yet;
				' Newenntry fills it before Sync.
				Nr(2) = FDName.Text
				Nr(3) = DType.Text
				Nr(4) = txtDoes.Text
				Nr(5) = txtMethode.Text
				Nr(6) = txtDays.Text
				Nr(7) = txtInstructions.Text


				DS.DrugsTreatDB.Rows.Add(Nr)
			Catch ex As Exception
				MsgBox(ex.Message)
			End Try
		End If
		If Button7.Text = "Update" Then
			Try
				Dim Ur As DataRow
				' If pid matches no row, Find returns Nothing and the assignment below throws; the
				' message box shows the error.
				Ur = DS.DrugsTreatDB.Rows.Find(pid)
				Ur(2) = FDName.Text
				Ur(3) = DType.Text
				Ur(4) = txtDoes.Text
				Ur(5) = txtMethode.Text
				Ur(6) = txtDays.Text
				Ur(7) = txtInstructions.Text
			Catch ex As Exception
				MsgBox(ex.Message)
			End Try
			' Once a visit is loaded (Button3 reads Update), new lines must attach to RN, so the
			' mode becomes Add_N rather than Add.
			Button7.Text = If(Button3.Text = "Update", "Add_N", "Add")
		ElseIf Button7.Text = "Add_N" Then
			Try
				Dim Nr As DataRow
				Nr = DS.DrugsTreatDB.NewRow
				' The visit already exists, so the line is tied to RN at once and written on the
				' next visit update.
				Nr(1) = RN
				Nr(2) = FDName.Text
				Nr(3) = DType.Text
				Nr(4) = txtDoes.Text
				Nr(5) = txtMethode.Text
				Nr(6) = txtDays.Text
				Nr(7) = txtInstructions.Text

				DS.DrugsTreatDB.Rows.Add(Nr)
			Catch ex As Exception
				MsgBox(ex.Message)
			End Try
		End If
		' Only the instructions are cleared; the other fields keep their values for the next line.
		Me.txtInstructions.Text = String.Empty
		Me.FDName.Focus()
	End Sub

	Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
		' A failure here, such as having no current row, is ignored and leaves the mode unchanged.
		Try
			rind = Me.DataGridView1.CurrentRow.Index
			Me.FDName.Text = Me.DataGridView1.Item(0, rind).Value
			Me.DType.Text = Me.DataGridView1.Item(1, rind).Value
			Me.txtDoes.Text = Me.DataGridView1.Item(2, rind).Value
			Me.txtMethode.Text = Me.DataGridView1.Item(3, rind).Value
			Me.txtDays.Text = Me.DataGridView1.Item(4, rind).Value
			Me.txtInstructions.Text = Me.DataGridView1.Item(5, rind).Value
			pid = Me.DataGridView1.Item(6, rind).Value
			Me.Button7.Text = "Update"
		Catch ex As Exception
		End Try
	End Sub

	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		If Me.Dig.Text = String.Empty Then
			MsgBox("Please Write Dignosis Name !!!")
			Me.Dig.Focus()
			Exit Sub
		End If
		If Me.Dnote.Text = String.Empty Then
			MsgBox("Please Write Notes of Treats !!!")
			Me.Dnote.Focus()
			Exit Sub
		End If
		' A Save caption means a new visit and needs Pr.A nonzero; any other caption edits RN and
		' needs Pr.E nonzero.
		If Me.Button3.Text = "Save" Then
			If Pr.A = 0 Then
				MsgBox("User Doesnot Allowed")
			Else
				Newenntry()
				filltree()
			End If
		Else
			If Pr.E = 0 Then
				MsgBox("User Doesnot Allowed")
			Else
				Editentry()
				filltree()
			End If
		End If
	End Sub
	Private Sub Newenntry()
		Try
			Dim Nr As DataRow
			Dim Rr As DataRow
			Nr = DS.TreatDB.NewRow
			Nr(1) = G.od
			Nr(2) = Me.Dnote.Text
			' Only the date part is kept, so the time of day never reaches the visit.
			Nr(3) = Me.DtEntryDate.Value.Date
			Nr(4) = Me.Dig.Text
			DS.TreatDB.Rows.Add(Nr)
			Me.TreatDBTableAdapter.Update(Me.DS.TreatDB)
			' The key is read from column 0 after the adapter update, then written into column 1
			' of every row in DrugsTreatDB.
			SED = Nr(0)
			For Each Rr In Me.DS.DrugsTreatDB
				Rr(1) = SED
			Next
			Sync()

		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	Private Sub Editentry()
		Try
			Try
				Dim Ur As DataRow
				Ur = DS.TreatDB.Rows.Find(RN)
				Ur(2) = Me.Dnote.Text
				Ur(3) = Me.DtEntryDate.Value.Date
				Ur(4) = Me.Dig.Text
				Me.TreatDBTableAdapter.Update(Me.DS.TreatDB)

			Catch ex As Exception
				MsgBox(ex.Message)
			End Try
		Finally
			' Sync is in Finally, so drug line changes are still written when the visit update
			' fails.
			Sync()
		End Try
	End Sub

	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		Me.Close()
	End Sub
	Private Sub Sync()
		Dim AffectedRows As Integer = 0

		Try
			' Added, edited and deleted drug lines are written through the adapter; an exception
			' is shown and not rethrown, so callers carry on.
			Dim Conflicts As IDictionary = Me.DrugsTreatDBTableAdapter.Synchronize(Me.DS.DrugsTreatDB, AffectedRows)

		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	Private Sub GEVisitHistory_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles GEVisitHistory.AfterSelect
		RN = e.Node.Tag
		Dim RW As DataRow
		RW = Me.DS.TreatDB.Rows.Find(RN)
		' Only the drug lines of the chosen visit are loaded; RN is passed as the nullable integer
		' the query takes.
		Me.DrugsTreatDBTableAdapter.Fill(Me.DS.DrugsTreatDB, CType(RN, Integer?))
		Me.DataGridView1.DataSource = Me.BindingSource3
		Me.Dnote.Text = RW(2)
		Me.DtEntryDate.Value = CDate(RW(3))
		Me.Dig.Text = RW(4)
		' From now on Button3 edits this visit and Button7 adds lines to it.
		Me.Button3.Text = "Update"
		Me.Button7.Text = "Add_N"
	End Sub

	Private Sub txtInstructions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInstructions.LostFocus
		' Proper case on leaving, so "take after meals" becomes "Take After Meals".
		txtInstructions.Text = StrConv(txtInstructions.Text, VbStrConv.ProperCase)
	End Sub

	Private Sub Dnote_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dnote.LostFocus
		Dnote.Text = StrConv(Dnote.Text, VbStrConv.ProperCase)
	End Sub

	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
		Try
			rind = Me.DataGridView1.CurrentRow.Index
			Me.pid = Me.DataGridView1.Item(6, rind).Value
			Dim Br As DataRow
			Br = Me.DS.DrugsTreatDB.Rows.Find(pid)
			' Delete only marks the row; the database loses it at the next Sync, when the visit is
			' saved or updated.
			Br.Delete()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub
	Private Sub pviews()
		' Rows(0) fills the id box, columns 2 and 3 joined by a space make the patient name, and
		' column 7 fills the doctor box.
		Me.PviewTableAdapter.Fill(Me.DS.Pview, G.od)

		Dim rw As DataRow
		rw = DS.Pview.Rows.Find(G.od)
		OID.Text = rw(0)
		txtPatient.Text = rw(2) & " " & rw(3)
		txtDoctor.Text = rw(7)

	End Sub
	Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
		' G.UP takes the selected visit key before the report viewer is opened.
		G.UP = RN
        sFunctions.setReportViewer("Crtreatidreport")
	End Sub

	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		G.UP = 6
		Updater.ShowDialog()
	End Sub

	Private Sub GEVisitHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GEVisitHistory.MouseDown
		If e.Button = System.Windows.Forms.MouseButtons.Right Then
			Dim S As TreeNode
			S = Me.GEVisitHistory.GetNodeAt(e.X, e.Y)
			' The node under the pointer is selected first, so AfterSelect sets RN to the visit
			' that the delete menu acts on.
			Me.GEVisitHistory.SelectedNode = S
			If S Is Nothing Then Exit Sub
			Me.POP.Show(Me.GEVisitHistory, New Point(e.X, e.Y))
		End If
	End Sub

	Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click
		Dim reply, style
		' DefaultButton2 makes No the default answer; permission is checked only after the user
		' confirms.
		style = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
		reply = MsgBox("Delete Record, YES, continue!!", style, "")
		If reply = vbYes Then
			If Pr.D = 0 Then
				MsgBox("User Doesnot Allowed")
			Else
				Dim Dr As DataRow
				Dr = DS.TreatDB.Rows.Find(RN)
				Dr.Delete()
				TreatDBTableAdapter.Update(Me.DS.TreatDB)
				filltree()
				Button3.Text = "Save"
				Me.DtEntryDate.Value = Now
				Me.Dnote.Text = String.Empty
				' Clear drops the loaded lines from the dataset without marking them deleted, so
				' Sync will not remove them from the database.
				DS.DrugsTreatDB.Clear()
				Button7.Text = "Add"
			End If
		End If
	End Sub

	Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
		' Returns the form to the new-visit state; Clear discards drug lines not yet synchronized.
		Button3.Text = "Save"
		Me.DtEntryDate.Value = Now
		Me.Dnote.Text = String.Empty
		Me.Dig.Text = String.Empty
		DS.DrugsTreatDB.Clear()
		Button7.Text = "Add"
	End Sub

	Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
		Me.Close()
	End Sub
End Class
