''' <summary>
''' Adds or edits one row of the FHdesign table held by HeadDisplay, then writes the table back
''' through its table adapter. G.FD picks the mode: 1 means edit, with G.od as the row key; anything
''' else means add, with G.od as the starting Type index. Save_Click checks the heading, calls
''' Editentry or Newenntry, and reads the Saved flag they set before refilling the table. After a
''' save, HeadDisplay's buttons are enabled and G.od is set from its grid.
''' </summary>
Public Class HeadingGroup


    Private G As New glob
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub




    ''' <summary>
    ''' Focus leaving Cancel goes back to Heading, so tabbing loops round to the first field.
    ''' </summary>
    Private Sub Cancel_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.LostFocus
        Heading.Focus()
    End Sub

    Private Sub HeadingGroup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Puts the mode back to add when the form closes.
        G.FD = 0
        Me.Dispose()
    End Sub

    Private Sub HeadingGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If G.FD = 1 Then
            FHID.Text = G.od
            Save.Text = "Update"
            ' Find looks the row up by primary key; columns 1 to 3 hold heading, description and
            ' type index.
            Dim odr As DataRow = HeadDisplay.DS.FHdesign.Rows.Find(G.od)
            Heading.Text = odr(1)
            Desc.Text = odr(2)
            Type.SelectedIndex = odr(3)
        Else


            ' The table is refilled from the database before a new ID is generated for display.
            HeadDisplay.FHdesignTableAdapter.Fill(HeadDisplay.DS.FHdesign)
            Type.SelectedIndex = G.od
            Heading.Text = String.Empty
            Desc.Text = String.Empty
            FHID.Text = HeadDisplay.DS.GenerateID("FHdesign", "FHHeadID")
        End If
    End Sub
    ''' <summary>
    ''' Stays False whenever Update throws, so Save_Click stops without refilling or clearing the
    ''' form.
    ''' </summary>
    Private Saved As Boolean
    Private Sub Newenntry()
        Saved = False
        Try
            Dim odr As DataRow
            odr = HeadDisplay.DS.FHdesign.NewRow
            odr(1) = Me.Heading.Text
            odr(2) = Me.Desc.Text
            odr(3) = Me.Type.SelectedIndex
            HeadDisplay.DS.FHdesign.Rows.Add(odr)
            HeadDisplay.FHdesignTableAdapter.Update(HeadDisplay.DS.FHdesign)
            Saved = True
        Catch ex As Exception
            ' Drops the pending row or edits, so a later Update does not send them again.
            HeadDisplay.DS.FHdesign.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Editentry()
        Saved = False
        Try
            Dim odr As DataRow
            odr = HeadDisplay.DS.FHdesign.Rows.Find(G.od)
            odr(1) = Me.Heading.Text
            odr(2) = Me.Desc.Text
            odr(3) = Me.Type.SelectedIndex

            HeadDisplay.FHdesignTableAdapter.Update(HeadDisplay.DS.FHdesign)
            Saved = True
        Catch ex As Exception
            HeadDisplay.DS.FHdesign.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If Heading.Text = String.Empty Then
            MsgBox("Please Fill Group Head Name !!!")
            Heading.Focus()
            Exit Sub
        End If
        If G.FD = 1 Then
            Editentry()
            If Not Saved Then Exit Sub
            HeadDisplay.FHdesignTableAdapter.Fill(HeadDisplay.DS.FHdesign)
            MsgBox("Record Updated")
            Me.Close() : Me.Dispose()
        Else
            Newenntry()
            If Not Saved Then Exit Sub
            MsgBox("Record Successfully saved")
            Heading.Text = String.Empty
            Type.SelectedIndex = 0
            Desc.Text = String.Empty
            Heading.Focus()

            ' With "12" in FHID, the text is converted to a number and 13 is written back; text
            ' that is not numeric throws here.
            FHID.Text = FHID.Text + 1
            HeadDisplay.FHdesignTableAdapter.Fill(HeadDisplay.DS.FHdesign)
        End If
        ' The list's grid stays empty until a group is chosen there, and while that group has no
        ' heading; its buttons are then left as they are.
        If HeadDisplay.DataGridView1.RowCount = 0 Then Exit Sub
        HeadDisplay.ModifyToolStripButton.Enabled = True
        HeadDisplay.DeleteToolStripButton.Enabled = True
        HeadDisplay.DataGridView1.Enabled = True

        ' The first cell of the grid's first row becomes the key for a later edit.
        G.od = HeadDisplay.DataGridView1.Item(0, 0).Value

    End Sub
    
End Class
