' Lists doctors from the DocDB table in a grid that can be filtered by name prefix or numeric id,
' sorted from a combo box, and added to, edited or deleted through toolstrip buttons. Loading,
' clicking or pressing a key in the grid calls devent. devent loads the Docview rows for the
' selected doctor and fills MDIParent1's labels, picture and tree. Modify, Delete and the grid
' itself are enabled only while the grid has rows; asetup and the row events keep this in step.
' Closing the form, or deleting the last row, puts the parent panel back to its default icon and
' titles.
Imports System.IO

Public Class Doctorlist
    Dim G As New glob
    Dim Pr As New Permission
    ''' <summary>
    ''' rind holds the grid row index and docNo the doctor id from column 0; at load, docNo briefly
    ''' holds the row count instead, so that asetup can branch on it.
    ''' </summary>
    Dim rind As Integer
    Dim docNo As Integer
    Dim sFunctions As New ClsFunctions
    Private Sub Doctorlist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        G.FD = 0
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        MDIParent1.L1.Text = "OPD Managment System"
        MDIParent1.L2.Text = "  vendor.example"
    End Sub


    ''' <summary>
    ''' Filling DS.DocDB before binding means the grid starts with data; AutoGenerateColumns is off,
    ''' so only the columns set up in the designer appear.
    ''' </summary>
    Private Sub Doctorlist_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        G.FD = 0
        Me.DocDBTableAdapter.Fill(Me.DS.DocDB)
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Me.DS.DocDB()
        ' Setting the index raises SelectedIndexChanged, which sorts by DoctID ascending before
        ' the first row is read.
        ToolStripComboBox1.SelectedIndex = 0
        docNo = DataGridView1.Rows.Count
        asetup()
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' With rows present it also calls devent, so the first selected doctor is shown in the parent
    ''' panel as soon as the form opens.
    ''' </summary>
    Private Sub asetup()
        If docNo = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
            devent()
        End If

    End Sub
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        devent()

    End Sub
    ''' <summary>
    ''' Refills DS.Docview with docNo as its parameter, then reads the first row for columns 1 and 2
    ''' (joined with ". ", e.g. "Dr" and "Smith" become "Dr. Smith"), 5 and the photo bytes in 4.
    ''' Column 3 of every row feeds the tree.
    ''' </summary>
    Private Sub devent()
        Try
            rind = DataGridView1.CurrentRow.Index
            docNo = DataGridView1.Item(0, rind).Value
        Catch ex As Exception
        End Try
        G.od = docNo
        lblSelRec.Text = docNo
        DocviewTableAdapter.Fill(Me.DS.Docview, docNo)
        Dim R As DataRow = Me.DS.Docview.Rows(0)
        MDIParent1.L1.Text = R(1) & ". " & R(2)
        MDIParent1.L2.Text = R(5)

        ' A null photo shows the clinic icon, not the photo of the doctor before.
        If R(4) Is DBNull.Value Then
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
        Else
            Dim MyDataImage() As Byte = R(4)
            Dim myStream As New MemoryStream(MyDataImage)
            ' The old image is kept until the new one is assigned and only disposed after that, so
            ' the picture box never paints a disposed image.
            Dim oldImage As Image = MDIParent1.Mpic1.Image
            MDIParent1.Mpic1.Image = Image.FromStream(myStream)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If

        ' The tree is rebuilt from nothing on each call: the root is Nodes(0) and the "OPD Attend
        ' List" child is Nodes(0).Nodes(0). Indexes 0, 1 and 2 pick images from ImageList1.
        MDIParent1.TreeView1.Nodes.Clear()
        MDIParent1.TreeView1.ImageList = ImageList1
        Dim tn As New TreeNode(R(1) & ". " & R(2))
        MDIParent1.TreeView1.Nodes.Add(tn)

        tn.ImageIndex = 0
        tn.SelectedImageIndex = 0
        tn.ForeColor = Color.DarkGreen

        Dim tns As New TreeNode("OPD Attend List")
        MDIParent1.TreeView1.Nodes(0).Nodes.Add(tns)
        tns.ImageIndex = 1
        tns.SelectedImageIndex = 1
        tns.ForeColor = Color.Maroon
        ' R is reused as the loop variable; each Docview row whose column 3 isn't null adds one
        ' entry, and rows with a null column 3 add nothing.
        For Each R In Me.DS.Docview
            If R(3) Is DBNull.Value Then

            Else
                Dim tnzz As New TreeNode(R(3))
                MDIParent1.TreeView1.Nodes(0).Nodes(0).Nodes.Add(tnzz)
                tnzz.ImageIndex = 2
                tnzz.SelectedImageIndex = 2
                tnzz.ForeColor = Color.DarkBlue
            End If
        Next
        MDIParent1.TreeView1.ExpandAll()
        MDIParent1.TreeView1.SelectedNode = MDIParent1.TreeView1.Nodes(0)


    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' G.od isn't set here; a double-click is preceded by a Click, whose devent has already
        ' stored the selected id in G.od.
        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1
        DoctorsEntry.ShowDialog()
    End Sub
    Private Sub deleter()
        If Pr.D = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If

        Dim x1 As Object
        Dim Rs1 As DataRow
        Dim m As MsgBoxStyle
        ' DefaultButton2 makes No the default, so pressing Enter on the prompt doesn't delete.
        m = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        x1 = MsgBox("Delete Record, YES, continue!!", m, "")
        If x1 = MsgBoxResult.Yes Then
            ' Find searches by the DocDB primary key, using the id of the current row.
            rind = DataGridView1.CurrentRow.Index
            docNo = DataGridView1.Item(0, rind).Value
            ' Find needs DocDB to have a primary key. Delete only marks the row; Update sends the
            ' deletion to the database, and if it throws, the caller's handler reloads the table.
            Rs1 = Me.DS.DocDB.Rows.Find(docNo)
            Rs1.Delete()
            Me.DocDBTableAdapter.Update(Me.DS.DocDB)
            MsgBox("Record Succsesfully Deleted....")
        End If
        ' This runs even after the user answers No; when no rows are left, the parent panel is
        ' reset just as it is when the form closes.
        If DataGridView1.Rows.Count = 0 Then
            G.FD = 0
            MDIParent1.TreeView1.Nodes.Clear()
            MDIParent1.Mpic1.Image = My.Resources.Hospital_icon
            MDIParent1.L1.Text = "OPD Managment System"
            MDIParent1.L2.Text = "  vendor.example"
        Else
            devent()
        End If

    End Sub
    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim s As String
        s = ToolStripTextBox1.Text
        ' The grid is bound to DocDB, so a filter on its DefaultView narrows the grid; typing "Sm"
        ' gives a prefix match on DocName like 'Sm%', with the text passed through
        ' ClsFunctions.EscapeLike first.
        Me.DS.DocDB.DefaultView.RowFilter = "DocName like '" & ClsFunctions.EscapeLike(s) & "%'"

    End Sub



    ''' <summary>
    ''' Index 0 sorts by DoctID ascending, 1 by DocName ascending and 2 by DocName descending; any
    ''' other index leaves the order as it is.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        If ToolStripComboBox1.SelectedIndex = 0 Then
            DataGridView1.Sort(DoctID, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 1 Then
            DataGridView1.Sort(DocName, System.ComponentModel.ListSortDirection.Ascending)
        End If
        If ToolStripComboBox1.SelectedIndex = 2 Then
            DataGridView1.Sort(DocName, System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        newentry()
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        edityentry()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click

        ' Any exception from deleter, including a failed Update, shows the message and reloads
        ' DocDB from the database, which drops the pending deletion.
        Try
            deleter()
        Catch ex As Exception
            MsgBox("Record Is Used in another process ... !")
            Me.DocDBTableAdapter.Fill(Me.DS.DocDB)
        End Try
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        devent()
    End Sub

    Private Sub ToolStripTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox2.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace get through, so typed text stays numeric.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripTextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyUp
        If ToolStripTextBox2.Text = String.Empty Then
            Me.DS.DocDB.DefaultView.RowFilter = Nothing
        Else
            Dim F As Long
            ' Text that still isn't a number, such as pasted text, leaves the filter as it was;
            ' "42" gives "DoctID =42". An empty box clears the whole filter, including any name
            ' filter.
            If Not Long.TryParse(ToolStripTextBox2.Text, F) Then Exit Sub
            Me.DS.DocDB.DefaultView.RowFilter = "DoctID =" & F

        End If
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        sFunctions.setReportViewer("Docreport")
    End Sub

    ''' <summary>
    ''' Keeps Modify, Delete and the grid in step with the visible rows, including when a filter
    ''' hides them all.
    ''' </summary>
    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        If DataGridView1.Rows.Count = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same row-count rule when rows disappear, e.g. after the last doctor is deleted.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.Rows.Count = 0 Then
            ModifyToolStripButton.Enabled = False
            DeleteToolStripButton.Enabled = False
            DataGridView1.Enabled = False
        Else
            ModifyToolStripButton.Enabled = True
            DeleteToolStripButton.Enabled = True
            DataGridView1.Enabled = True
        End If
    End Sub
    Private Sub newentry()

        If Pr.A = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If

        ' G.FD is set to 0 here, while the modify paths set it to 1 before the same DoctorsEntry
        ' dialog is shown.
        G.FD = 0
        DoctorsEntry.ShowDialog()
    End Sub
    Private Sub edityentry()

        If Pr.E = 0 Then
            MsgBox("User Doesnot Allowed")
            Exit Sub
        End If
        G.FD = 1

        G.FD = 1
        ' The id is read again from the current row, so G.od matches the highlighted row even if
        ' devent hasn't run since the selection moved.
        rind = DataGridView1.CurrentRow.Index
        docNo = DataGridView1.Item(0, rind).Value
        G.od = docNo
        DoctorsEntry.ShowDialog()

    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing raises FormClosed, which clears the parent panel's tree and restores its default
        ' picture and titles.
        Me.Close()
    End Sub
End Class
