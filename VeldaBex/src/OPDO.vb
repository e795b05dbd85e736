' Lists outpatient (OPD) records from DS.OPDDis in a grid, newest OPDID first, and lets the user
' filter them by patient name, OPD id or entry date. Picking a row by click or key stores its id
' in a and G.od, then devent reloads that record's history and view tables and rebuilds the parent
' window's tree, header labels and photo. The buttons, and a double-click routed by G.FD, dock the
' detail forms into the parent's SplitContainer1.Panel2. asetup must run after the grid is filled
' and sorted, because it reads the top row. Closing the form resets G.FD and restores the parent's
' default header.
Imports System.IO

Public Class OPDO
    Dim G As New glob
    ''' <summary>
    ''' Index of the grid's current row, set by devent and Button6_Click before they read its cells.
    ''' </summary>
    Dim rind As Integer
    ''' <summary>
    ''' In Load this first holds the row count; asetup then reuses it for the top row's OPD id, and
    ''' devent overwrites it with the selected row's id.
    ''' </summary>
    Dim a As Integer
    Dim aid As Integer
    ''' <summary>
    ''' Set from grid columns 1 and 2 of the selected row in devent.
    ''' </summary>
    Dim lpn, ldi As String
    Dim sFunctions As New ClsFunctions

    ''' <summary>
    ''' Setting G.FD to 0 means the double-click dispatch matches no case until G.FD is set again.
    ''' The parent's tree is cleared and its header goes back to the default icon and text.
    ''' </summary>
    Private Sub OPDO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "Health Express V 1.2.5"
        MDIParent1.L2.Text = "www.clinicsuite.example"
    End Sub
    ''' <summary>
    ''' Fill, bind and sort must all happen before the count and asetup, since asetup treats row 0
    ''' as the highest id.
    ''' </summary>
    Private Sub OPDO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OPDDisTableAdapter.Fill(Me.DS.OPDDis)
        ' Only the designer's columns are shown, so the cell indexes 0, 1, 2 and 6 used below
        ' refer to those columns.
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.DS.OPDDis
        DataGridView1.Sort(OPDID, System.ComponentModel.ListSortDirection.Descending)


        a = Me.DataGridView1.Rows.Count
        asetup()
        Me.DataGridView1.Focus()
        ' The date picker is not a ToolStrip item, so it is wrapped in a host before it is added.
        ToolStrip1.Items.Add(New ToolStripControlHost(dtp))
    End Sub
    ''' <summary>
    ''' With no rows, the buttons and grid are disabled, so no handler reaches devent, which needs a
    ''' selected record.
    ''' </summary>
    Private Sub asetup()
        If a = 0 Then
            Button1.Enabled = False
            Button3.Enabled = False
            Button8.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            DataGridView1.Enabled = False

        Else
            Button1.Enabled = True
            Button3.Enabled = True
            Button8.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            DataGridView1.Enabled = True
            ' The descending sort puts the largest id on top. For ids 7, 12 and 9, the rows show
            ' 12, 9, 7, so a becomes 12.
            a = DataGridView1.Item(0, 0).Value
            G.od = a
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
    ''' G.FD values 101 to 105 open the same forms as Buttons 1, 8, 3, 4 and 5; any other value does
    ''' nothing.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        If G.FD = 101 Then
            phist()
        End If

        If G.FD = 102 Then
            gxm()
        End If
        If G.FD = 103 Then
            sxm()
        End If

        If G.FD = 104 Then
            ltes()
        End If
        If G.FD = 105 Then
            treatnt()
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        phist()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        gxm()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        sxm()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ltes()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        treatnt()
    End Sub
    ''' <summary>
    ''' TopLevel must be False before the form goes into Panel2, because WinForms rejects adding a
    ''' top-level form as a child control.
    ''' </summary>
    Private Sub phist()
        PHistory.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(PHistory)
        PHistory.Show()
    End Sub
    Private Sub gxm()
        GeneralExamination.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(GeneralExamination)
        GeneralExamination.Show()
    End Sub
    Private Sub sxm()
        SEExm.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(SEExm)
        SEExm.Show()
    End Sub
    Private Sub ltes()
        LabTests.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(LabTests)
        LabTests.Show()
    End Sub
    Private Sub treatnt()
        ptreat.TopLevel = False
        MDIParent1.SplitContainer1.Panel2.Controls.Add(ptreat)
        ptreat.Show()
    End Sub

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        ' The typed text goes through EscapeLike before it is placed in a prefix match. For
        ' example, typing Jo gives PName like 'Jo%'. This replaces any id or date filter in place.
        DS.OPDDis.DefaultView.RowFilter = "PName like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' A null column 6 is taken as not admitted, and only then does bedstatus open with the OPD
        ' id and empty bed, ward and charge fields.
        rind = Me.DataGridView1.CurrentRow.Index
        If DataGridView1.Item(6, rind).Value Is DBNull.Value Then
            ' Column 0 is the OPD ID of the selected row.
            bedstatus.OPDid.Text = DataGridView1.Item(0, rind).Value
            bedstatus.LBedID.Text = String.Empty
            bedstatus.Lward.Text = String.Empty
            bedstatus.wchar.Text = String.Empty
            bedstatus.TopLevel = False
            MDIParent1.SplitContainer1.Panel2.Controls.Add(bedstatus)
            bedstatus.Show()
        Else
            MsgBox("Patient Already Admited")
        End If

    End Sub


    Private Sub devent()
        ' Failures here are swallowed, so with no current row, a keeps its previous value and the
        ' tree is rebuilt for that id.
        Try
            rind = Me.DataGridView1.CurrentRow.Index
            a = DataGridView1.Item(0, rind).Value
            lpn = DataGridView1.Item(1, rind).Value
            ldi = DataGridView1.Item(2, rind).Value
            G.od = a
        Catch ex As Exception
        End Try
 
        MDIParent1.TreeView1.Nodes.Clear()

        OPDHistoryTableAdapter.Fill(Me.DS.OPDHistory, a)
        Dim drv15, drv7, drv8, drv9, drv10, drv11, drv12 As DataRow
        Dim drv13 As DataRow
        ' Needs at least one OPDHistory row for a, because Rows(0) on an empty table throws.
        drv13 = DS.OPDHistory.Rows(0)
        MDIParent1.L1.Text = drv13(1) & ". " & drv13(2)
        MDIParent1.L2.Text = "OPD ID :  " & a
        ' A null column 6 falls back to the default icon. Otherwise the bytes are decoded as an
        ' image, and the stream is left open because Image.FromStream needs it for the image's
        ' lifetime.
        If drv13(6) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim bp1() As Byte = CType(drv13(6), Byte())
            Dim ms As New MemoryStream(bp1)
            MDIParent1.Mpic1.Image = System.Drawing.Image.FromStream(ms)
        End If

        MDIParent1.TreeView1.ImageList = ImageList1

        Dim Parent As New TreeNode(drv13(1) & ". " & drv13(2))
        MDIParent1.TreeView1.Nodes.Add(Parent)
        Parent.ImageIndex = 0
        Parent.SelectedImageIndex = 0
        Parent.ForeColor = Color.DarkGreen

        ' The tree is patient root, then this node, then five categories added in a fixed order.
        ' The loops below reach them as Nodes(0) to Nodes(4), so changing that order sends entries
        ' to the wrong category.
        Dim opdproc As New TreeNode("OPD Treat Process")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(opdproc)
        opdproc.ImageIndex = 1
        opdproc.SelectedImageIndex = 1
        opdproc.ForeColor = Color.Maroon

        Dim Phn As New TreeNode("P.History")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(Phn)
        Phn.ImageIndex = 3
        Phn.SelectedImageIndex = 3
        Phn.ForeColor = Color.Indigo

        ' At most one P.History leaf is added, and only when column 5 holds a value.
        If drv13(5) Is DBNull.Value Then
        Else
            Dim Phns As New TreeNode(drv13(5))
            MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes.Add(Phns)
            Phns.ImageIndex = 9
            Phns.SelectedImageIndex = 9
            Phns.ForeColor = Color.MidnightBlue
        End If

        Dim gexnode As New TreeNode("G.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(gexnode)
        gexnode.ImageIndex = 8
        gexnode.SelectedImageIndex = 8
        gexnode.ForeColor = Color.Indigo
        ' Each view is filled for id a. Rows with a null column 1 are skipped, and column 2
        ' becomes the child node's text.
        OpdGEviewTableAdapter.Fill(Me.DS.OpdGEview, a)
        For Each drv15 In DS.OpdGEview
            If drv15(1) Is DBNull.Value Then
            Else
                Dim gexnodes As New TreeNode(drv15(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(1).Nodes.Add(gexnodes)
                gexnodes.ImageIndex = 2
                gexnodes.SelectedImageIndex = 2
                gexnodes.ForeColor = Color.Black
            End If
        Next

        Dim sexnode As New TreeNode("S.Examination")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(sexnode)
        sexnode.ImageIndex = 4
        sexnode.SelectedImageIndex = 4
        sexnode.ForeColor = Color.Indigo
        OpdSEviewTableAdapter.Fill(Me.DS.OpdSEview, a)
        For Each drv7 In DS.OpdSEview
            If drv7(1) Is DBNull.Value Then
            Else
                Dim ssexnodes As New TreeNode(drv7(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(2).Nodes.Add(ssexnodes)
                ssexnodes.ImageIndex = 10
                ssexnodes.SelectedImageIndex = 10
                ssexnodes.ForeColor = Color.Black
            End If
        Next

        Dim ltestnode As New TreeNode("P.LabTests")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(ltestnode)
        ltestnode.ImageIndex = 5
        ltestnode.SelectedImageIndex = 5
        ltestnode.ForeColor = Color.Indigo
        ' The P.LabTests children come from opdtreatview, while the Patient Rx children below come
        ' from opdtreatmentview.
        OpdtreatviewTableAdapter.Fill(Me.DS.opdtreatview, a)
        For Each drv8 In DS.opdtreatview
            If drv8(1) Is DBNull.Value Then
            Else
                Dim ltestnodes As New TreeNode(drv8(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(3).Nodes.Add(ltestnodes)
                ltestnodes.ImageIndex = 11
                ltestnodes.SelectedImageIndex = 11
                ltestnodes.ForeColor = Color.Black
            End If
        Next

        Dim treatnode As New TreeNode("Patient Rx")
        MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(treatnode)
        treatnode.ImageIndex = 12
        treatnode.SelectedImageIndex = 12
        treatnode.ForeColor = Color.Indigo
        OpdtreatmentviewTableAdapter.Fill(Me.DS.opdtreatmentview, a)
        For Each drv11 In DS.opdtreatmentview
            If drv11(1) Is DBNull.Value Then
            Else
                Dim treatnodes As New TreeNode(drv11(2))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes(4).Nodes.Add(treatnodes)
                treatnodes.ImageIndex = 6
                treatnodes.SelectedImageIndex = 6
                treatnodes.ForeColor = Color.Black
            End If
        Next

        MDIParent1.TreeView1.ExpandAll()
        ' Selecting the root leaves the patient node highlighted after each rebuild.
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)
    End Sub


    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        ' Rebuilding on key-up lets arrow-key moves through the grid refresh the tree, just as a
        ' click does.
        devent()
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace are let through. Pasted text can still
        ' contain other characters, which is why the KeyUp handler parses the text.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        ' An empty box removes every filter, the name and date filters included. For example, 42
        ' gives OPDID =42, and text that fails to parse leaves the current filter unchanged.
        If ToolStripTextBox2.Text = String.Empty Then
            DS.OPDDis.DefaultView.RowFilter = Nothing
        Else
            Dim fe As Long
            If Not Long.TryParse(ToolStripTextBox2.Text, fe) Then Exit Sub
            DS.OPDDis.DefaultView.RowFilter = "OPDID =" & fe
        End If
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("Opdview")


    End Sub

    Private Sub dtp_ValueChanged(sender As Object, e As System.EventArgs) Handles dtp.ValueChanged
        ' Keeps rows with Edate on or after the chosen day. The date is written with the current
        ' culture's format and overwrites any name or id filter.
        DS.OPDDis.DefaultView.RowFilter = "Edate >= '" & dtp.Value.Date.ToString() & "'"

    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clause on dtp_ValueChanged bind to this picker, which Load
    ''' places in ToolStrip1.
    ''' </summary>
    Private WithEvents dtp As New DateTimePicker


    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        sFunctions.setReportViewer("CrPH")
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Shown modally, so this form waits until Support closes.
        Support.ShowDialog()
    End Sub
End Class
