''' <summary>
''' Lists transactions in a grid and lets the user narrow, open, delete or screenshot them. Load
''' fills the dataset and binds the grid through BndSrcTransaction, and every filter handler
''' rewrites that source's Filter. RowEnter and Leave keep SelIndex in step with the grid. FormOpen
''' reads SelIndex and picks a voucher form by the type text in column 2, then hosts that form
''' inside MDIParent1's right-hand panel. Row-count events switch the Modify and Delete buttons on
''' or off, and Delete pushes its change back through the table adapter.
''' </summary>
Public Class TransactionList
    ''' <summary>
    ''' FormOpen and Delete store the chosen transaction ID here, and FormOpen also sets FrmStatus.
    ''' </summary>
    Dim GAtr As New GlobAttributes
    ''' <summary>
    ''' Untyped so it can hold either DBNull.Value, meaning no row is selected, or a grid row index
    ''' taken from RowEnter.
    ''' </summary>
    Dim SelIndex
    Dim Frm As String

    Private Sub TransactionList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the Transactions table first, so the binding source has rows when the grid
        ' attaches to it.
        Me.TransactionsTableAdapter.Fill(Me.VeldaBexDataSet.Transactions)
        SelIndex = System.DBNull.Value
        ' Keeps the designer's columns in place, so the fixed positions 0 and 2 that FormOpen
        ' reads stay the same.
        DataGridView1.AutoGenerateColumns = False
        ' Column 0 holds the transaction ID; it is hidden but its value can still be read.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.DataSource = BndSrcTransaction
        

    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        SelIndex = e.RowIndex
        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.White
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
    End Sub
    Private Sub DataGridView1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave
        SelIndex = System.DBNull.Value
        ' Making the selection colours equal to the normal ones hides the highlight while the grid
        ' lacks focus, which matches SelIndex being cleared.
        DataGridView1.DefaultCellStyle.SelectionBackColor = DataGridView1.DefaultCellStyle.BackColor
        DataGridView1.DefaultCellStyle.SelectionForeColor = DataGridView1.DefaultCellStyle.ForeColor

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key stops Enter from also moving to the next row, so the highlighted
            ' row is the one that opens.
            e.SuppressKeyPress = True
            FormOpen()
        End If
    End Sub

    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        FormOpen()
    End Sub


    Private Sub FormOpen()
        If SelIndex Is System.DBNull.Value Then
            MsgBox("Record not selected")
            Exit Sub
        End If
        ' The hidden ID comes from column 0, and the voucher type comes from column 2 into Frm.
        GAtr.TransactionID = DataGridView1.Item(0, SelIndex).Value
        Frm = DataGridView1.Item(2, SelIndex).Value
        GAtr.FrmStatus = 1
        ' A form needs TopLevel set to False before it can be added to a panel's Controls. A type
        ' that no case lists opens nothing and shows no message.
        Select Case Frm
            Case "Payment"
                Payment.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(Payment)
                Payment.Show()
            Case "Receipt"
                Receipt.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(Receipt)
                Receipt.Show()
            Case "Contra"
                Contra.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(Contra)
                Contra.Show()
            Case "Journal"
                Journal.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(Journal)
                Journal.Show()
            Case "Debit Note"
                DebitNote.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(DebitNote)
                DebitNote.Show()
            Case "Credit Note"
                CreditNote.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(CreditNote)
                CreditNote.Show()
            Case "OPD_Bill"
                Invoice.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(Invoice)
                Invoice.Show()
            Case "Admit_Bill"
                AdInvoice.TopLevel = False
                MDIParent1.SplitContainer1.Panel2.Controls.Add(AdInvoice)
                AdInvoice.Show()
        End Select
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        Dim ID As Integer

        If e.Node.Level = 1 Then
            ' The node's Tag is converted to Integer. For example, a level-1 node tagged 3 gives
            ' the filter "NatureID =3", and a level-2 node filters on GroupUnder instead. The root
            ' and any deeper level clear the filter.
            ID = e.Node.Tag
            BndSrcTransaction.Filter = "NatureID =" & ID
        ElseIf e.Node.Level = 2 Then
            ID = e.Node.Tag
            BndSrcTransaction.Filter = "GroupUnder =" & ID

        Else
            BndSrcTransaction.Filter = Nothing
        End If
    End Sub

    ' Mono's grid adds bound rows without RowsAdded; CurrentCellChanged follows them there.
    Private Sub DataGridView1_RowsAdded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.CurrentCellChanged
        ' With zero rows, Modify, Delete and the grid itself are disabled. Any row at all enables
        ' all three again.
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

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' Mirrors the RowsAdded handler, so deleting the last row turns the buttons and the grid
        ' off.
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

    Private Sub ToolStripTextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyUp
        Dim myName As String
        myName = ToolStripTextBox1.Text

        ' Replaces any other filter, so the search box, combo box and tree filters never combine.
        ' The typed text goes through ClsFunctions.EscapeLike and is then wrapped in quotes with a
        ' trailing %.
        BndSrcTransaction.Filter = "DocNo like '" & ClsFunctions.EscapeLike(ToolStripTextBox1.Text) & "%'"
    End Sub
    Private Sub ToolStripTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ToolStripTextBox1.KeyPress
        e.Handled = False
        ' Only digits and control keys such as Backspace get through. Setting Handled drops every
        ' other character.
        If Not Char.IsNumber(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        Dim [STRING] As String
        [STRING] = ToolStripComboBox1.Text
        Select Case [STRING]
            ' Any entry other than ALL becomes a prefix match. For example, Pay gives "VouType
            ' like 'Pay%'".
            Case "ALL"
                BndSrcTransaction.Filter = Nothing
            Case Else
                BndSrcTransaction.Filter = "VouType like '" & ToolStripComboBox1.Text & "%'"
        End Select

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Support.ShowDialog()
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        Dim reply
        Dim YourObj As DataRow
        Dim Style
        ' Shows the critical icon and makes No the default button, so pressing Enter declines.
        Style = vbYesNo + vbCritical + vbDefaultButton2
        reply = MsgBox("Delete Record, YES, continue!!", Style, "")
        If reply = vbYes Then
            ' Uses the grid's current row rather than SelIndex. Rows.Find looks the row up by this
            ' ID as the table's primary key.
            GAtr.TransactionID = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            YourObj = VeldaBexDataSet.Transactions.Rows.Find(GAtr.TransactionID)

            Try
                ' Delete only marks the row, and Update sends the deletion to the database. On
                ' failure, RejectChanges restores the row. If Find returned Nothing, this call
                ' throws and only the message is shown.
                YourObj.Delete()
                TransactionsTableAdapter.Update(VeldaBexDataSet.Transactions)
            Catch ex As Exception
            If YourObj IsNot Nothing Then YourObj.RejectChanges()
            MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ModifyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyToolStripButton.Click
        FormOpen()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' The bitmap is sized to the form, while the drawn rectangle uses the host panel's size.
        ' The image is saved as JPEG only if the user confirms, and both the dialog and the bitmap
        ' are disposed afterwards.
        Dim bmp As New Bitmap(Me.Width, Me.Height)
        Me.DrawToBitmap(bmp, New Rectangle(0, 0, MDIParent1.SplitContainer1.Panel2.Width, MDIParent1.SplitContainer1.Panel2.Height))
        Dim OpenFile As New SaveFileDialog()

        OpenFile.FileName = "Screen"
        OpenFile.Filter = "(*.jpeg)|*.jpeg"
        OpenFile.RestoreDirectory = True

        If OpenFile.ShowDialog() = DialogResult.OK Then
            bmp.Save(OpenFile.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If
        OpenFile.Dispose()
        bmp.Dispose()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
