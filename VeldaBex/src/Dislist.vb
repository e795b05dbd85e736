' Lists discharge records in a grid bound to the Disview table, lets the user filter and sort
' them, and for the selected row fills the MDI parent's header, photo and TreeView with that
' patient's history. Load fills the Disview, Discharge and Bed tables. A row click reads the row's
' three IDs into the shared fields b, c and a, and devent uses them as query parameters for the
' OPD history, examinations, lab tests, prescriptions and round visits. Print and Modify copy the
' current row's IDs into G before opening the report or FDischarge. Delete marks the patient's
' recorded bed busy again, removes the discharge and refills the tables. The fields a, b and c
' hold row counts at load and row IDs afterwards, so their meaning depends on which method ran
' last.
Option Explicit On
Imports System.IO
Public Class Dislist
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' rind is the grid row index last read. bed is the bed ID that delete takes from grid column
    ''' 6.
    ''' </summary>
    Dim rind%, a%, b%, c%, bed%
    ''' <summary>
    ''' Declared WithEvents so the Handles clause on dtp_ValueChanged can attach to this picker,
    ''' which is created in code rather than in the designer.
    ''' </summary>
    Private WithEvents dtp As New DateTimePicker
    Dim sFunctions As New ClsFunctions

    ''' <summary>
    ''' Sets G.FD to 0 and puts the parent's tree, picture and labels back to their defaults, so no
    ''' patient stays on show after the list closes.
    ''' </summary>
    Private Sub Admit_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.vendorsite.example"
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises SelectedIndexChanged, which sorts by DischargeID ascending
    ''' before asetup reads row 0. AutoGenerateColumns is off, so the grid keeps its designer
    ''' columns and the column positions 0, 1, 2 and 6 used throughout this class stay fixed.
    ''' </summary>
    Private Sub Admit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        G.FD = 0
        DisviewTableAdapter.Fill(DS.Disview)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = DS.Disview
        ToolStripComboBox1.SelectedIndex = 0
        a = DataGridView1.Rows.Count
        b = DataGridView1.Rows.Count
        c = DataGridView1.Rows.Count
        asetup()
        ' ToolStripControlHost wraps the date picker so it can sit among the tool strip items and
        ' filter by date.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
        ' Discharge and Bed are filled here because delete looks rows up in them with Rows.Find.
        DischargeTableAdapter.Fill(DS.Discharge)
        BedTableAdapter.Fill(DS.Bed)
    End Sub

    Private Sub asetup()
        ' With no rows the grid is disabled. Otherwise the IDs of the first sorted row are read;
        ' Print and Modify read the current row's.
        If a = 0 Then
            DataGridView1.Enabled = False
        Else
            DataGridView1.Enabled = True
            ' b is the DischargeID of the first row, c its AdmitID and a its OPD ID.
            b = CInt(DataGridView1.Item(0, 0).Value)
            c = CInt(DataGridView1.Item(1, 0).Value)
            a = CInt(DataGridView1.Item(2, 0).Value)
            ' Here G.od gets the column 0 value, while Print and Modify later overwrite it with
            ' the column 1 value of the current row.
            G.od = b
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()
    End Sub

    ''' <summary>
    ''' Rebuilds the patient header and tree from the IDs of the current grid row. The OPD ID a
    ''' drives every query except the round visits, which use the admit ID c.
    ''' </summary>
    Private Sub devent()
        ' If there is no current row, the empty Catch leaves a, b and c as they were, so the tree
        ' is rebuilt for the row read last.
        Try
            rind = DataGridView1.CurrentRow.Index
            b = CInt(DataGridView1.Item(0, rind).Value)
            c = CInt(DataGridView1.Item(1, rind).Value)
            a = CInt(DataGridView1.Item(2, rind).Value)
        Catch ex As Exception
        End Try
        MDIParent1.TreeView1.Nodes.Clear()
        'patient information
        OPDHistoryTableAdapter.Fill(DS.OPDHistory, a)
        ' Row 0 is read without a count check, so this needs OPDHistory to return at least one
        ' row. Column 1 and column 2 form the name, column 5 holds the history text and column 6
        ' the photo.
        Dim rw0 As DataRow = DS.OPDHistory.Rows(0)
        '===============================================================================================================
        MDIParent1.L1.Text = CStr(rw0(1) & ". " & rw0(2))
        MDIParent1.L2.Text = "OPD ID :  " & CStr(a)
        '==============================================================================================================
        If rw0(6) Is System.DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            ' The photo is stored as a byte array. The MemoryStream is left open because an image
            ' built with Image.FromStream needs its stream for as long as the image is used.
            Dim img As Byte() = CType(rw0(6), Byte())
            Dim MemoryStr As New System.IO.MemoryStream(img)
            MDIParent1.Mpic1.Image = Image.FromStream(MemoryStr)
        End If

        ' ImageList1 supplies the pictures that the ImageIndex values below point to.
        MDIParent1.TreeView1.ImageList = ImageList1
        '===================================================================================================
        Dim tn0 As New TreeNode(CStr(rw0(1) & ". " & rw0(2)))
        MDIParent1.TreeView1.Nodes.Add(tn0)
        tn0.ImageIndex = 0
        tn0.SelectedImageIndex = 0
        tn0.ForeColor = Color.DarkGreen
        '*************************************************************************
        'treatment process
        Dim tn0s0 As New TreeNode("OPD Treat Process")
        ' Nodes are later reached by position. Under "OPD Treat Process", children 0 to 4 are
        ' P.History, G.Examination, S.Examination, P.LabTests and Patient Rx, in the order they
        ' are added, so inserting a node here shifts every index used below.
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(tn0s0)
        tn0s0.ImageIndex = 1
        tn0s0.SelectedImageIndex = 1
        tn0s0.ForeColor = Color.Maroon
        '*************************************************************************
        '                                                      P.history
        Dim tn0s0s As New TreeNode("P.History")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tn0s0s)
        tn0s0s.ImageIndex = 3
        tn0s0s.SelectedImageIndex = 3
        tn0s0s.ForeColor = Color.Indigo
        '==============================================================================================================
        If rw0(5) Is System.DBNull.Value Then
        Else
            Dim tn0s0s0 As New TreeNode(CStr(rw0(5)))
            MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(tn0s0s0)
            tn0s0s0.ImageIndex = 9
            tn0s0s0.SelectedImageIndex = 9
            tn0s0s0.ForeColor = Color.MidnightBlue
        End If
        '==============================================================================================================
        'g examination
        Dim tn0s0s1 As New TreeNode("G.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tn0s0s1)
        tn0s0s1.ImageIndex = 8
        tn0s0s1.SelectedImageIndex = 8
        tn0s0s1.ForeColor = Color.Indigo
        OpdGEviewTableAdapter.Fill(DS.OpdGEview, a)
        ' Each examination row with a non-null column 1 adds its column 2 text as a leaf. For
        ' example, three rows with one null column 1 give two leaves.
        For Each rw1 As DataRow In DS.OpdGEview
            If rw1(1) Is System.DBNull.Value Then
            Else
                Dim tn0s0s1s As New TreeNode(CStr(rw1(2)))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(tn0s0s1s)
                tn0s0s1s.ImageIndex = 2
                tn0s0s1s.SelectedImageIndex = 2
                tn0s0s1s.ForeColor = Color.Black
            End If
        Next
        '==============================================================================================================
        'System examination
        Dim tn0s0s2 As New TreeNode("S.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tn0s0s2)
        tn0s0s2.ImageIndex = 4
        tn0s0s2.SelectedImageIndex = 4
        tn0s0s2.ForeColor = Color.Indigo
        OpdSEviewTableAdapter.Fill(DS.OpdSEview, a)
        For Each rw2 As DataRow In DS.OpdSEview
            If rw2(1) Is System.DBNull.Value Then
            Else
                Dim tn0s0s2s As New TreeNode(CStr(rw2(2)))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(tn0s0s2s)
                tn0s0s2s.ImageIndex = 10
                tn0s0s2s.SelectedImageIndex = 10
                tn0s0s2s.ForeColor = Color.Black
            End If
        Next
        '==============================================================================================================
        'patient labtests
        Dim tn0s0s3 As New TreeNode("P.LabTests")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tn0s0s3)
        tn0s0s3.ImageIndex = 5
        tn0s0s3.SelectedImageIndex = 5
        tn0s0s3.ForeColor = Color.Indigo
        OpdtreatviewTableAdapter.Fill(DS.opdtreatview, a)
        ' The rw1 name is reused in each loop. Each For Each declares its own variable, so the
        ' loops do not share it.
        For Each rw1 As DataRow In DS.opdtreatview
            If rw1(1) Is System.DBNull.Value Then
            Else
                Dim tn0s0s3s As New TreeNode(CStr(rw1(2)))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(3).Nodes.Add(tn0s0s3s)
                tn0s0s3s.ImageIndex = 11
                tn0s0s3s.SelectedImageIndex = 11
                tn0s0s3s.ForeColor = Color.Black
            End If
        Next
        '==============================================================================================================
        'patient rx medicine
        Dim tn0s0s4 As New TreeNode("Patient Rx")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tn0s0s4)
        tn0s0s4.ImageIndex = 12
        tn0s0s4.SelectedImageIndex = 12
        tn0s0s4.ForeColor = Color.Indigo
        OpdtreatmentviewTableAdapter.Fill(DS.opdtreatmentview, a)
        For Each rw1 As DataRow In DS.opdtreatmentview
            If rw1(1) Is System.DBNull.Value Then
            Else
                Dim tn0s0s4s As New TreeNode(CStr(rw1(2)))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(4).Nodes.Add(tn0s0s4s)
                tn0s0s4s.ImageIndex = 6
                tn0s0s4s.SelectedImageIndex = 6
                tn0s0s4s.ForeColor = Color.Black
            End If
        Next

        'Admit Treatment
        '===============================================================================================
        Dim tn2 As New TreeNode("Admit & Treatment")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(tn2)
        tn2.ImageIndex = 13
        tn2.SelectedImageIndex = 13
        tn2.ForeColor = Color.Maroon
        '*****************************************************************************************
        Dim tn2s As New TreeNode("Round Visites")
        MDIParent1.TreeView1.Nodes(0).Nodes(1).Nodes.Add(tn2s)
        tn2s.ImageIndex = 12
        tn2s.SelectedImageIndex = 12
        tn2s.ForeColor = Color.Indigo
        '================================================================================================
        AtreatviewsTableAdapter.Fill(DS.Atreatviews, c)
        For Each rw5 As DataRow In DS.Atreatviews
            If rw5(1) Is System.DBNull.Value Then
            Else
                Dim tn2s1s As New TreeNode(CStr(rw5(2)))
                MDIParent1.TreeView1.Nodes(0).Nodes(1).Nodes(0).Nodes.Add(tn2s1s)
                tn2s1s.ImageIndex = 6
                tn2s1s.SelectedImageIndex = 6
                tn2s1s.ForeColor = Color.Black
            End If
        Next
        '===============================================================================================
        MDIParent1.TreeView1.Nodes(0).Nodes(1).ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0).Nodes(1)
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' RowFilter holds one expression, so this replaces any ID or date filter. The escaped text
        ' followed by % gives a prefix match: typing Jo keeps names starting with Jo.
        DS.Disview.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Index 0 sorts by ID, 1 by name A to Z and 2 by name Z to A. Any other index leaves the
        ' order unchanged.
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(DischargeID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(PatName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digit and control keys such as Backspace reach the box. Pasted text can still
        ' contain other characters, so KeyUp parses the text again before using it.
        If Not (Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
            Return
        End If

    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' An empty box clears every filter, including a name or date filter set elsewhere.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.Disview.DefaultView.RowFilter = Nothing
        Else
            Dim s As Long
            ' Text that does not parse as a Long, such as a number longer than Long allows, leaves
            ' the current filter as it is.
            If Not Long.TryParse(ToolStripTextBox2.Text, s) Then Exit Sub
            ' This is an exact match. Typing 42 gives the expression DischargeID =42.
            DS.Disview.DefaultView.RowFilter = "DischargeID =" & s
        End If
    End Sub

    Private Sub dtp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp.ValueChanged
        Dim s As Date
        ' .Date drops the time part, so the filter keeps the whole chosen day and every later
        ' discharge. The date is turned into text with the current culture's ToString format.
        s = dtp.Value.Date
        DS.Disview.DefaultView.RowFilter = "DisDate >= '" & s.ToString & "'"
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' G.UP takes the discharge ID and G.od the admit ID from the current row before the
        ' report is opened. An empty list has no discharge to print.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The current row is read again here rather than trusting b and c, because a sort or
        ' filter may have changed the rows since the last click.
        rind = DataGridView1.CurrentRow.Index
        b = CInt(DataGridView1.Item(0, rind).Value)
        c = CInt(DataGridView1.Item(1, rind).Value)
        G.UP = b
        G.od = c
        ' The report is opened only after G.UP and G.od are set.
        sFunctions.setReportViewer("DischargeReport")
    End Sub
    'Delete=========================================================================================

    Private Sub delete()
        'check permission
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Return
        End If
        'End of check permission
        ' An empty list has no current row and nothing to delete.
        If DataGridView1.CurrentRow Is Nothing Then Return
        Dim ans
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        Dim q = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        ans = MsgBox("Delete Record, YES, continue!!", q, "")
        If ans = MsgBoxResult.Yes Then
            '======================================================================================
            rind = DataGridView1.CurrentRow.Index
            G.UP = CInt(DataGridView1.Item(0, rind).Value)
            c = CInt(DataGridView1.Item(1, rind).Value)
            a = CInt(DataGridView1.Item(2, rind).Value)
            bed = CInt(DataGridView1.Item(6, rind).Value)
            Dim r As DataRow
            ' Rows.Find searches by the Bed table's primary key. It relies on Bed having been
            ' filled, which happens at load and after each delete.
            Dim r1 As DataRow = DS.Bed.Rows.Find(bed)
            If r1 Is Nothing Then
                MsgBox("Ward & Bed Status Not Found For Readmit Patient")
                Return
            End If
            MsgBox(r1(5))
            ' The bed can be given back only if its status column reads exactly "Vacant".
            If Not r1(5) = "Vacant" Then
                MsgBox("Plz Check, Bed is Bussy with Other Admit Patient")
                Return
            End If
            ' The bed is marked busy with the OPD ID and gets the admit ID c in column 6. The bed
            ' is saved before the discharge is removed.
            r1(5) = "Busy with OPDID:  " & CStr(a)
            r1(6) = c
            BedTableAdapter.Update(DS.Bed)


            ' Delete only marks the row. The DELETE is sent to the database when
            ' DischargeTableAdapter.Update runs.
            r = DS.Discharge.Rows.Find(G.UP)
            r.Delete()
            DischargeTableAdapter.Update(DS.Discharge)
            MsgBox("Record Succsesfully Deleted....")
            ' Disview is refilled so the grid drops the deleted discharge.
            DisviewTableAdapter.Fill(DS.Disview)
        End If
        ' This runs even when the user answers No. An empty grid resets the parent's header;
        ' otherwise devent rebuilds the tree for whichever row is now current.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  vendorsite.example"
        Else
            devent()
        End If
    End Sub
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' The grid stays disabled while it has no rows, so clicks cannot reach devent with nothing
        ' to read.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Enabled = False
        Else
            DataGridView1.Enabled = True
        End If

    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Enabled = False
        Else
            DataGridView1.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Support is shown as a modal dialog, which blocks this form until it closes.
        Support.ShowDialog()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        ' G.FD is 1 only while Modify is used. Load, close and the empty-list reset set it back to
        ' 0. An empty list has no discharge to edit.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        rind = DataGridView1.CurrentRow.Index
        b = CInt(DataGridView1.Item(0, rind).Value)
        c = CInt(DataGridView1.Item(1, rind).Value)
        G.FD = 1
        G.od = c
        G.UP = b
        ' TopLevel must be False before the form is added to the split panel, because Windows
        ' Forms does not allow a top-level form inside another control.
        FDischarge.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(FDischarge)
        FDischarge.Show()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        ' Discharge and Bed are refilled after every delete attempt, whether or not a row was
        ' removed, so the next Find sees the current database state.
        delete()
        DischargeTableAdapter.Fill(DS.Discharge)
        BedTableAdapter.Fill(DS.Bed)
    End Sub

End Class
