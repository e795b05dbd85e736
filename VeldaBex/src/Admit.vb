''' <summary>
''' Lists admissions in a grid and, for the selected one, fills the parent window's tree, picture
''' and labels with that patient's history, examination, lab test, prescription and round visit
''' entries. Selection comes from a grid click or key release into devent. devent reads the
''' admission ID into b and the second column into a, then refills several dataset tables by those
''' keys and rebuilds the tree. The fields a, b, rind and bed are shared across handlers, so each
''' button acts on whatever row devent, asetup or deleter last read. Name, ID and date searches each
''' replace the view's row filter, while the buttons embed child forms in the parent's split panel,
''' request reports, or delete an admission and free its bed after checks on Pr.
''' </summary>
Public Class Admit
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' For the selected row, b holds grid column 0 (the admission ID shown in the parent's label),
    ''' a holds column 1, rind is the row index and bed is column 5, which only deleter reads.
    ''' </summary>
    Dim rind, a, b, aid, bed, c As Integer
    Dim lpn, ldi As String
    ''' <summary>
    ''' WithEvents lets dtp_ValueChanged handle this picker, which is placed on the toolstrip at
    ''' load.
    ''' </summary>
    Private WithEvents dtp As New DateTimePicker
    Dim sFunctions As New ClsFunctions
    ''' <summary>
    ''' Clears what devent wrote to the parent window's tree, picture and labels, so no admission's
    ''' details stay on screen after this form closes.
    ''' </summary>
    Private Sub Admit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.meltara.com"
    End Sub

    Private Sub Admit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        G.FD = 0
        asetup()
        ' A DateTimePicker is not a ToolStrip item, so it is wrapped in a ToolStripControlHost
        ' before it can sit on the toolstrip.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
    End Sub
    Sub asetup()
        Me.AdmitviewTableAdapter.Fill(Me.DS.Admitview)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.Admitview
        ' Setting index 0 can raise ToolStripComboBox1_SelectedIndexChanged, which sorts by
        ' AdmitID ascending, so the descending sort must come after it to win.
        ToolStripComboBox1.SelectedIndex = 0
        DataGridView1.Sort(AdmitID, System.ComponentModel.ListSortDirection.Descending)
        DataGridView1.DataSource = DS.Admitview
        ' a and b first hold the row count only for the emptiness test; with rows they are
        ' overwritten from row 0. With admission IDs 3, 5 and 7, the descending sort puts 7 in row
        ' 0, so b = 7.
        a = DataGridView1.Rows.Count
        b = DataGridView1.Rows.Count
        ' With no rows, every action button and the grid itself are disabled, so no handler reads
        ' a missing current row.
        If a = 0 Then
            Button1.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button5.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button1.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            DataGridView1.Enabled = True
            b = DataGridView1.Item(0, 0).Value
            a = DataGridView1.Item(1, 0).Value
            G.od = b
            devent()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub
    ''' <summary>
    ''' Rebuilds the parent window's tree for the current grid row by filling each detail table with
    ''' a (or b for round visits) and adding one leaf per usable row.
    ''' </summary>
    Private Sub devent()
        ' If there is no current row, the Catch leaves a, b and G.od unchanged, so the tree below
        ' is rebuilt for the previous selection.
        Try
            rind = DataGridView1.CurrentRow.Index
            b = DataGridView1.Item(0, rind).Value
            a = DataGridView1.Item(1, rind).Value
            G.od = b

        Catch exc As Exception
        End Try
        MDIParent1.TreeView1.Nodes.Clear()
        'Perscription
        OPDHistoryTableAdapter.Fill(DS.OPDHistory, a)
        ' Only the first history row is read: columns 1 and 2 form the heading as "x. y", column 5
        ' gives the P.History leaf and column 6 holds the photo bytes.
        Dim dr As DataRow = DS.OPDHistory.Rows(0)
        MDIParent1.L1.Text = dr(1) & ". " & dr(2)
        MDIParent1.L2.Text = "Admit ID :  " & b
        Dim mo() As Byte
        Dim p As System.IO.MemoryStream
        If dr(6) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            mo = dr(6)
            ' The MemoryStream is left open because an Image built by Image.FromStream needs its
            ' stream for as long as the image lives.
            p = New System.IO.MemoryStream(mo)
            ' The old image is taken before the swap and disposed after it, so the picture box
            ' never holds a disposed image while the old one's memory is still released.
            Dim oldImg As Image = MDIParent1.Mpic1.Image
            MDIParent1.Mpic1.Image = Image.FromStream(p)
            If oldImg IsNot Nothing Then oldImg.Dispose()
        End If
        MDIParent1.TreeView1.ImageList = ImageList1

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''Padents
        Dim pn As New TreeNode(dr(1) & ". " & dr(2))
        ' Later nodes are reached by index paths, so the order of these adds matters. Nodes(0) is
        ' the patient. Its child 0 holds P.History, G.Examination, S.Examination, P.LabTests and
        ' Patient Rx at indexes 0 to 4, and its child 1 holds Round Visites. Inserting a node
        ' elsewhere shifts every path that follows.
        MDIParent1.TreeView1.Nodes.Add(pn)
        pn.ImageIndex = 0
        pn.SelectedImageIndex = 0
        pn.ForeColor = Color.DarkGreen
        '''''''department 
        Dim fd As New TreeNode("OPD Treat Process")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(fd)
        fd.ImageIndex = 1
        fd.SelectedImageIndex = 1
        fd.ForeColor = Color.Maroon
        ''''''''Perscription
        Dim vid As New TreeNode("P.History")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(vid)
        vid.ImageIndex = 3
        vid.SelectedImageIndex = 3
        vid.ForeColor = Color.Indigo
        ''''''' Duration
        If dr(5) Is DBNull.Value Then

        Else
            ' A null column 5 leaves P.History without a leaf.
            Dim dro As New TreeNode(dr(5)) 'Perscription varible also refered to Variable name
            MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(dro)
            dro.ImageIndex = 9
            dro.SelectedImageIndex = 9
            dro.ForeColor = Color.MidnightBlue
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''Examination 

        Dim ex As New TreeNode("G.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(ex)
        ex.ImageIndex = 8
        ex.SelectedImageIndex = 8
        ex.ForeColor = Color.Indigo
        ' General
        Me.OpdGEviewTableAdapter.Fill(DS.OpdGEview, a)

        ' Each detail loop skips rows whose column 1 is null and labels the leaf with column 2, so
        ' a row with text in column 2 but null in column 1 is never shown.
        For Each row As DataRow In DS.OpdGEview
            ''''''' Duration 
            If row(1) Is DBNull.Value Then

            Else
                Dim duro As New TreeNode(row(2)) 'Examination varible also refered to Variable name
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(duro)
                duro.ImageIndex = 2
                duro.SelectedImageIndex = 2
                duro.ForeColor = Color.Black
            End If
        Next
        ''''''''''''''''''''''''''''''''''
        Dim exs As New TreeNode("S.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(exs)
        exs.ImageIndex = 4
        exs.SelectedImageIndex = 4
        exs.ForeColor = Color.Indigo
        ' Systeamatic

        Me.OpdSEviewTableAdapter.Fill(DS.OpdSEview, a)
        ' Leaves go under index 2, S.Examination, by the same skip rule.
        For Each row As DataRow In DS.OpdSEview
            ''''''' Duration
            If row(1) Is DBNull.Value Then

            Else
                Dim durs As New TreeNode(row(2)) 'SExamination varible also refered to Variable name
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(durs)
                durs.ImageIndex = 10
                durs.SelectedImageIndex = 10
                durs.ForeColor = Color.Black
            End If
        Next
        ''//////////////////////treatview lab test
        Dim ln As New TreeNode("P.LabTests")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(ln)
        ln.ImageIndex = 5
        ln.SelectedImageIndex = 5
        ln.ForeColor = Color.Indigo
        'labtest
        Me.OpdtreatviewTableAdapter.Fill(DS.opdtreatview, a)
        ' Leaves go under index 3, P.LabTests.
        For Each row As DataRow In DS.opdtreatview
            ''''''' Duration
            If row(1) Is DBNull.Value Then

            Else
                Dim durlt As New TreeNode(row(2)) 'Lab Test varible also refered to Variable name
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(3).Nodes.Add(durlt)
                durlt.ImageIndex = 11
                durlt.SelectedImageIndex = 11
                durlt.ForeColor = Color.Black
            End If
        Next
        '///////////////////////////////////////////
        Dim trx As New TreeNode("Patient Rx")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(trx)
        trx.ImageIndex = 12
        trx.SelectedImageIndex = 12
        trx.ForeColor = Color.Indigo
        ' treatment
        Me.OpdtreatmentviewTableAdapter.Fill(DS.opdtreatmentview, a)
        ' Leaves go under index 4, Patient Rx.
        For Each row As DataRow In DS.opdtreatmentview
            ''''''' Duration 
            If row(1) Is DBNull.Value Then

            Else
                Dim duro As New TreeNode(row(2)) 'Examination varible also refered to Variable name
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(4).Nodes.Add(duro)
                duro.ImageIndex = 6
                duro.SelectedImageIndex = 6
                duro.ForeColor = Color.Black
            End If
        Next
        'admit and indoor treatmwnet 

        Dim admitf As New TreeNode("Admit & Treatment")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(admitf)
        admitf.ImageIndex = 13
        admitf.SelectedImageIndex = 13
        admitf.ForeColor = Color.Maroon
        '''''''round visit department 
        Dim Rvs As New TreeNode("Round Visites")
        MDIParent1.TreeView1.Nodes(0).Nodes(1).Nodes.Add(Rvs)
        Rvs.ImageIndex = 12
        Rvs.SelectedImageIndex = 12
        Rvs.ForeColor = Color.Indigo
        'Round Visites

        Me.AtreatviewsTableAdapter.Fill(DS.Atreatviews, b)
        ' Round visits are filled by b, the admission ID, while every OPD branch above was filled
        ' by a.
        For Each row As DataRow In DS.Atreatviews
            ''''''' Duration 
            If row(1) Is DBNull.Value Then

            Else
                Dim duro As New TreeNode(row(2)) 'Round visites varible which is also refered to Variable name
                MDIParent1.TreeView1.Nodes(0).Nodes(1).Nodes(0).Nodes.Add(duro)
                duro.ImageIndex = 6
                duro.SelectedImageIndex = 6
                duro.ForeColor = Color.Black
            End If
        Next
        ' Only the admission branch is expanded and selected, so the OPD branch stays collapsed.
        MDIParent1.TreeView1.Nodes(0).Nodes(1).ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0).Nodes(1)
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim dun As String = ToolStripTextBox1.Text
        ' Quotes are doubled so a name like O'Neil gives PName like 'O''Neil%' instead of a broken
        ' filter, and [, ], * and % are bracketed so they match themselves. The trailing % makes it
        ' a prefix match. Each filter replaces the previous one, so name, ID and date searches
        ' never combine.
        DS.Admitview.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    ''' <summary>
    ''' Index 0 sorts by ID ascending, 1 by name ascending and 2 by name descending; any other index
    ''' leaves the order as it is.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(AdmitID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        G.FD = 0
        G.od = b
        ' TopLevel must be False before the form is added to a Controls collection, because
        ' WinForms refuses to place a top-level form inside another control.
        RoundNotes.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(RoundNotes)
        RoundNotes.Show()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Row 11 of UserPermissions supplies columns 3, 4 and 5 to Pr.A, Pr.E and Pr.D. When all
        ' three are 0 the user is refused and Pr is reloaded from row 10, so Button4 and Button6
        ' then test row 10's values.
        Dim dr As DataRow = MDIParent1.DataSet1.UserPermissions.Rows(11)
        Pr.A = dr(3)
        Pr.E = dr(4)
        Pr.D = dr(5)
        If Pr.A = 0 And Pr.E = 0 And Pr.D = 0 Then
            MsgBox("User are not Allowed this section")
            Dim drt As DataRow = MDIParent1.DataSet1.UserPermissions.Rows(10)
            Pr.A = drt(3)
            Pr.E = drt(4)
            Pr.D = drt(5)
            Exit Sub
        End If
        G.FD = 0
        rind = DataGridView1.CurrentRow.Index


        ' b is reread from the current row just before the discharge form opens; G.od is not
        ' updated here, unlike in Button1 and Button4.
        b = DataGridView1.Item(0, rind).Value

        FDischarge.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(FDischarge)
        FDischarge.Show()
    End Sub
    
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        ' Unlike the other buttons, this one sets G.FD to 1 before the shifting form is shown.
        G.FD = 1
        G.od = b
        PatientShifting.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(PatientShifting)
        PatientShifting.Show()
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        ' Shows admissions dated on or after the picked day. Like the other filters, it replaces
        ' any name or ID filter.
        DS.Admitview.DefaultView.RowFilter = "AdmitDate >= '" & dtp.Value.Date.ToString & "'"
    End Sub


    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace reach the box; a paste comes through as
        ' a control key, so the ID filter below still checks for a number.
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' An empty box clears the filter. Text that is not a whole number, which a paste can bring
        ' in, keeps the previous filter. For "42" the filter becomes AdmitID =42.
        If ToolStripTextBox2.Text = String.Empty Then ' refreashing all records if the searching criteria is entered empty
            DS.Admitview.DefaultView.RowFilter = Nothing
        Else
            Dim idd As Long
            If Not Long.TryParse(ToolStripTextBox2.Text, idd) Then Exit Sub
            DS.Admitview.DefaultView.RowFilter = "AdmitID =" & idd
        End If

    End Sub
    
    

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("Admitreport")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' G.od is set to the current admission ID before the case-paper report is requested.
        G.od = b
        sFunctions.setReportViewer("Admitcasepapaers")
    End Sub
   


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Admit and Bed are filled before the permission check so deleter's Rows.Find, which needs
        ' each table's primary key, searches fresh copies of both tables.
        Me.AdmitTableAdapter.Fill(Me.DS.Admit)
        Me.BedTableAdapter.Fill(Me.DS.Bed)
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        Else
            deleter()
        End If
    End Sub
    ''' <summary>
    ''' Reads the selected row's admission ID, column 1 and bed, asks for confirmation, then deletes
    ''' the admission and vacates its bed.
    ''' </summary>
    Private Sub deleter()
        rind = DataGridView1.CurrentRow.Index
       
        b = DataGridView1.Item(0, rind).Value
        c = DataGridView1.Item(1, rind).Value
        bed = DataGridView1.Item(5, rind).Value
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        Dim msgstyle As MsgBoxStyle

        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        msgstyle = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
        Dim msgg As Object
        msgg = MsgBox("Delete Record, YES, continue!!", msgstyle, "")
        If (msgg = MsgBoxResult.Yes) Then
            ' The bed is marked vacant and saved after the admission row is deleted.
            Dim dr As DataRow = DS.Admit.Rows.Find(b)

            dr.Delete()

            ' The admission deletion is saved on its own before the bed is looked up, so a failure
            ' after this point leaves the bed row unchanged.
            Me.AdmitTableAdapter.Update(Me.DS.Admit)
            Dim drr As DataRow = DS.Bed.Rows.Find(bed)
            ' Bed column 5 becomes "Vacant" and column 6 is set to 0.
            drr(5) = "Vacant"
            drr(6) = 0
            BedTableAdapter.Update(DS.Bed)
            MsgBox("Record Succsesfully Deleted....")
            ' The view is refilled only after a Yes. After a No, the row check below still runs
            ' and devent redraws the same selection.
            Me.AdmitviewTableAdapter.Fill(Me.DS.Admitview)
        End If
        ' With no rows left, the parent window is reset to its idle picture and labels; otherwise
        ' devent shows whichever row is now current.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  Meltara.com"
        Else
            devent()
        End If
    End Sub
    

    ''' <summary>
    ''' RowsAdded and RowsRemoved keep the action buttons enabled only while the grid has rows,
    ''' including after filtering or refilling.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        If DataGridView1.Rows.Count = 0 Then
            Button1.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button5.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button1.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' Applies the same rule as DataGridView1_RowsAdded when rows leave the grid, for example
        ' when a narrower filter is applied.
        If DataGridView1.Rows.Count = 0 Then
            Button1.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            DataGridView1.Enabled = False
        Else
            Button1.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Support is shown modally, so this form waits until it closes.
        Support.ShowDialog()
    End Sub

    
End Class
